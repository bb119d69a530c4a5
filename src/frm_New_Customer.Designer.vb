<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_New_Customer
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
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Cus_ID = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Comb_grp_Cus = New System.Windows.Forms.ComboBox()
        Me.Chk_Mem_Grp_Cus = New System.Windows.Forms.CheckBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Cus_Name_Last = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Cus_Address = New System.Windows.Forms.TextBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Cus_Address2 = New System.Windows.Forms.TextBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Cus_Phone = New System.Windows.Forms.TextBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Cus_Email = New System.Windows.Forms.TextBox()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Cus_Tax_ID = New System.Windows.Forms.TextBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Cus_Point = New System.Windows.Forms.TextBox()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Cus_Point_value = New System.Windows.Forms.TextBox()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.Comb_Cus_Messages = New System.Windows.Forms.ComboBox()
        Me.Chk_Print_Post = New System.Windows.Forms.CheckBox()
        Me.Chk_Open_CusPost = New System.Windows.Forms.CheckBox()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Token_LineID = New System.Windows.Forms.TextBox()
        Me.Chk_Credit = New System.Windows.Forms.CheckBox()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Credit_Date = New System.Windows.Forms.TextBox()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Mouney_Bath = New System.Windows.Forms.TextBox()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Update_Cus = New DevExpress.XtraEditors.CheckButton()
        Me.GroupBox2_Credit = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btn_Selec_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Del_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(700, 25)
        Me.Lbl_Title.TabIndex = 0
        Me.Lbl_Title.Text = "ข้อมูลลูกค้า"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(12, 42)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "รหัสลูกค้า :"
        '
        'txt_Cus_ID
        '
        Me.txt_Cus_ID.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txt_Cus_ID.Location = New System.Drawing.Point(150, 38)
        Me.txt_Cus_ID.Name = "txt_Cus_ID"
        Me.txt_Cus_ID.Size = New System.Drawing.Size(330, 26)
        Me.txt_Cus_ID.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(12, 74)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "กลุ่มลูกค้า :"
        '
        'Comb_grp_Cus
        '
        Me.Comb_grp_Cus.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Comb_grp_Cus.Location = New System.Drawing.Point(150, 70)
        Me.Comb_grp_Cus.Name = "Comb_grp_Cus"
        Me.Comb_grp_Cus.Size = New System.Drawing.Size(330, 26)
        Me.Comb_grp_Cus.TabIndex = 4
        '
        'Chk_Mem_Grp_Cus
        '
        Me.Chk_Mem_Grp_Cus.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Chk_Mem_Grp_Cus.Location = New System.Drawing.Point(150, 102)
        Me.Chk_Mem_Grp_Cus.Name = "Chk_Mem_Grp_Cus"
        Me.Chk_Mem_Grp_Cus.Size = New System.Drawing.Size(330, 26)
        Me.Chk_Mem_Grp_Cus.TabIndex = 5
        Me.Chk_Mem_Grp_Cus.Text = "จำกลุ่มลูกค้านี้ไว้"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(12, 138)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl3.TabIndex = 6
        Me.LabelControl3.Text = "ชื่อ-นามสกุล :"
        '
        'txt_Cus_Name_Last
        '
        Me.txt_Cus_Name_Last.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txt_Cus_Name_Last.Location = New System.Drawing.Point(150, 134)
        Me.txt_Cus_Name_Last.Name = "txt_Cus_Name_Last"
        Me.txt_Cus_Name_Last.Size = New System.Drawing.Size(330, 26)
        Me.txt_Cus_Name_Last.TabIndex = 7
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(12, 170)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl4.TabIndex = 8
        Me.LabelControl4.Text = "ที่อยู่ :"
        '
        'txt_Cus_Address
        '
        Me.txt_Cus_Address.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txt_Cus_Address.Location = New System.Drawing.Point(150, 166)
        Me.txt_Cus_Address.Name = "txt_Cus_Address"
        Me.txt_Cus_Address.Size = New System.Drawing.Size(330, 26)
        Me.txt_Cus_Address.TabIndex = 9
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(12, 202)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl5.TabIndex = 10
        Me.LabelControl5.Text = "ที่อยู่ (ต่อ) :"
        '
        'txt_Cus_Address2
        '
        Me.txt_Cus_Address2.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txt_Cus_Address2.Location = New System.Drawing.Point(150, 198)
        Me.txt_Cus_Address2.Name = "txt_Cus_Address2"
        Me.txt_Cus_Address2.Size = New System.Drawing.Size(330, 26)
        Me.txt_Cus_Address2.TabIndex = 11
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(12, 234)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl6.TabIndex = 12
        Me.LabelControl6.Text = "เบอร์โทร :"
        '
        'txt_Cus_Phone
        '
        Me.txt_Cus_Phone.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txt_Cus_Phone.Location = New System.Drawing.Point(150, 230)
        Me.txt_Cus_Phone.Name = "txt_Cus_Phone"
        Me.txt_Cus_Phone.Size = New System.Drawing.Size(330, 26)
        Me.txt_Cus_Phone.TabIndex = 13
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(12, 266)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl7.TabIndex = 14
        Me.LabelControl7.Text = "Email :"
        '
        'txt_Cus_Email
        '
        Me.txt_Cus_Email.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txt_Cus_Email.Location = New System.Drawing.Point(150, 262)
        Me.txt_Cus_Email.Name = "txt_Cus_Email"
        Me.txt_Cus_Email.Size = New System.Drawing.Size(330, 26)
        Me.txt_Cus_Email.TabIndex = 15
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(12, 298)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl8.TabIndex = 16
        Me.LabelControl8.Text = "เลขผู้เสียภาษี :"
        '
        'txt_Cus_Tax_ID
        '
        Me.txt_Cus_Tax_ID.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txt_Cus_Tax_ID.Location = New System.Drawing.Point(150, 294)
        Me.txt_Cus_Tax_ID.Name = "txt_Cus_Tax_ID"
        Me.txt_Cus_Tax_ID.Size = New System.Drawing.Size(330, 26)
        Me.txt_Cus_Tax_ID.TabIndex = 17
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(12, 330)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl9.TabIndex = 18
        Me.LabelControl9.Text = "แต้มสะสม :"
        '
        'txt_Cus_Point
        '
        Me.txt_Cus_Point.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txt_Cus_Point.Location = New System.Drawing.Point(150, 326)
        Me.txt_Cus_Point.Name = "txt_Cus_Point"
        Me.txt_Cus_Point.Size = New System.Drawing.Size(330, 26)
        Me.txt_Cus_Point.TabIndex = 19
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(12, 362)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl10.TabIndex = 20
        Me.LabelControl10.Text = "มูลค่าแต้ม (บาท) :"
        '
        'Txt_Cus_Point_value
        '
        Me.Txt_Cus_Point_value.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_Cus_Point_value.Location = New System.Drawing.Point(150, 358)
        Me.Txt_Cus_Point_value.Name = "Txt_Cus_Point_value"
        Me.Txt_Cus_Point_value.Size = New System.Drawing.Size(330, 26)
        Me.Txt_Cus_Point_value.TabIndex = 21
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(12, 394)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl11.TabIndex = 22
        Me.LabelControl11.Text = "ข้อความท้ายบิล :"
        '
        'Comb_Cus_Messages
        '
        Me.Comb_Cus_Messages.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Comb_Cus_Messages.Location = New System.Drawing.Point(150, 390)
        Me.Comb_Cus_Messages.Name = "Comb_Cus_Messages"
        Me.Comb_Cus_Messages.Size = New System.Drawing.Size(330, 26)
        Me.Comb_Cus_Messages.TabIndex = 23
        '
        'Chk_Print_Post
        '
        Me.Chk_Print_Post.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Chk_Print_Post.Location = New System.Drawing.Point(150, 422)
        Me.Chk_Print_Post.Name = "Chk_Print_Post"
        Me.Chk_Print_Post.Size = New System.Drawing.Size(330, 26)
        Me.Chk_Print_Post.TabIndex = 24
        Me.Chk_Print_Post.Text = "พิมพ์ใบปะหน้าพัสดุ"
        '
        'Chk_Open_CusPost
        '
        Me.Chk_Open_CusPost.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Chk_Open_CusPost.Location = New System.Drawing.Point(150, 454)
        Me.Chk_Open_CusPost.Name = "Chk_Open_CusPost"
        Me.Chk_Open_CusPost.Size = New System.Drawing.Size(330, 26)
        Me.Chk_Open_CusPost.TabIndex = 25
        Me.Chk_Open_CusPost.Text = "ส่งข้อความแจ้งลูกค้า (Line)"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(12, 490)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl12.TabIndex = 26
        Me.LabelControl12.Text = "Token Line :"
        '
        'Txt_Token_LineID
        '
        Me.Txt_Token_LineID.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_Token_LineID.Location = New System.Drawing.Point(150, 486)
        Me.Txt_Token_LineID.Name = "Txt_Token_LineID"
        Me.Txt_Token_LineID.Size = New System.Drawing.Size(330, 26)
        Me.Txt_Token_LineID.TabIndex = 27
        '
        'Chk_Credit
        '
        Me.Chk_Credit.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Chk_Credit.Location = New System.Drawing.Point(144, 24)
        Me.Chk_Credit.Name = "Chk_Credit"
        Me.Chk_Credit.Size = New System.Drawing.Size(330, 26)
        Me.Chk_Credit.TabIndex = 28
        Me.Chk_Credit.Text = "ลูกค้าเครดิต"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Location = New System.Drawing.Point(6, 60)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl13.TabIndex = 29
        Me.LabelControl13.Text = "เครดิต (วัน) :"
        '
        'Txt_Credit_Date
        '
        Me.Txt_Credit_Date.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_Credit_Date.Location = New System.Drawing.Point(144, 56)
        Me.Txt_Credit_Date.Name = "Txt_Credit_Date"
        Me.Txt_Credit_Date.Size = New System.Drawing.Size(330, 26)
        Me.Txt_Credit_Date.TabIndex = 30
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(6, 92)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(130, 16)
        Me.LabelControl14.TabIndex = 31
        Me.LabelControl14.Text = "วงเงิน (บาท) :"
        '
        'Txt_Mouney_Bath
        '
        Me.Txt_Mouney_Bath.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_Mouney_Bath.Location = New System.Drawing.Point(144, 88)
        Me.Txt_Mouney_Bath.Name = "Txt_Mouney_Bath"
        Me.Txt_Mouney_Bath.Size = New System.Drawing.Size(330, 26)
        Me.Txt_Mouney_Bath.TabIndex = 32
        '
        'btn_Save
        '
        Me.btn_Save.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Save.Appearance.Options.UseFont = True
        Me.btn_Save.Appearance.Options.UseForeColor = True
        Me.btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Save.Location = New System.Drawing.Point(150, 632)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(130, 30)
        Me.btn_Save.TabIndex = 33
        Me.btn_Save.Text = "บันทึกข้อมูล"
        '
        'btn_Update_Cus
        '
        Me.btn_Update_Cus.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.btn_Update_Cus.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Update_Cus.Appearance.Options.UseFont = True
        Me.btn_Update_Cus.Appearance.Options.UseForeColor = True
        Me.btn_Update_Cus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Update_Cus.Visible = False
        Me.btn_Update_Cus.Location = New System.Drawing.Point(150, 632)
        Me.btn_Update_Cus.Name = "btn_Update_Cus"
        Me.btn_Update_Cus.Size = New System.Drawing.Size(130, 30)
        Me.btn_Update_Cus.TabIndex = 34
        Me.btn_Update_Cus.Text = "แก้ไขข้อมูล"
        '
        'GroupBox2_Credit
        '
        Me.GroupBox2_Credit.Controls.Add(Me.Chk_Credit)
        Me.GroupBox2_Credit.Controls.Add(Me.LabelControl13)
        Me.GroupBox2_Credit.Controls.Add(Me.Txt_Credit_Date)
        Me.GroupBox2_Credit.Controls.Add(Me.LabelControl14)
        Me.GroupBox2_Credit.Controls.Add(Me.Txt_Mouney_Bath)
        Me.GroupBox2_Credit.Location = New System.Drawing.Point(6, 494)
        Me.GroupBox2_Credit.Name = "GroupBox2_Credit"
        Me.GroupBox2_Credit.Size = New System.Drawing.Size(485, 128)
        Me.GroupBox2_Credit.TabIndex = 90
        Me.GroupBox2_Credit.TabStop = False
        Me.GroupBox2_Credit.Text = "เครดิต"
        Me.GroupBox2_Credit.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(500, 38)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(185, 185)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 91
        Me.PictureBox1.TabStop = False
        '
        'btn_Selec_Pic
        '
        Me.btn_Selec_Pic.Location = New System.Drawing.Point(500, 230)
        Me.btn_Selec_Pic.Name = "btn_Selec_Pic"
        Me.btn_Selec_Pic.Size = New System.Drawing.Size(90, 28)
        Me.btn_Selec_Pic.TabIndex = 92
        Me.btn_Selec_Pic.Text = "เลือกรูป"
        '
        'btn_Del_Pic
        '
        Me.btn_Del_Pic.Location = New System.Drawing.Point(595, 230)
        Me.btn_Del_Pic.Name = "btn_Del_Pic"
        Me.btn_Del_Pic.Size = New System.Drawing.Size(90, 28)
        Me.btn_Del_Pic.TabIndex = 93
        Me.btn_Del_Pic.Text = "ลบออก"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Image Files|*.jpg;*.jpeg;*.png;*.bmp;*.gif"
        '
        'frm_New_Customer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 676)
        Me.Controls.Add(Me.btn_Update_Cus)
        Me.Controls.Add(Me.btn_Save)
        Me.Controls.Add(Me.Txt_Token_LineID)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.Chk_Open_CusPost)
        Me.Controls.Add(Me.Chk_Print_Post)
        Me.Controls.Add(Me.Comb_Cus_Messages)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.Txt_Cus_Point_value)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.txt_Cus_Point)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.txt_Cus_Tax_ID)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.txt_Cus_Email)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.txt_Cus_Phone)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.txt_Cus_Address2)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.txt_Cus_Address)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txt_Cus_Name_Last)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.Chk_Mem_Grp_Cus)
        Me.Controls.Add(Me.Comb_grp_Cus)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.txt_Cus_ID)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.GroupBox2_Credit)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btn_Selec_Pic)
        Me.Controls.Add(Me.btn_Del_Pic)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_New_Customer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ข้อมูลลูกค้า"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Cus_ID As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Comb_grp_Cus As ComboBox
    Friend WithEvents Chk_Mem_Grp_Cus As CheckBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Cus_Name_Last As TextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Cus_Address As TextBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Cus_Address2 As TextBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Cus_Phone As TextBox
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Cus_Email As TextBox
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Cus_Tax_ID As TextBox
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Cus_Point As TextBox
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Cus_Point_value As TextBox
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Comb_Cus_Messages As ComboBox
    Friend WithEvents Chk_Print_Post As CheckBox
    Friend WithEvents Chk_Open_CusPost As CheckBox
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Token_LineID As TextBox
    Friend WithEvents Chk_Credit As CheckBox
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Credit_Date As TextBox
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Mouney_Bath As TextBox
    Friend WithEvents btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_Update_Cus As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupBox2_Credit As GroupBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents btn_Selec_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_Del_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
End Class
