<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_Customer_Ad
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Customer_Ad))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Btn_Save = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Txt_Cus_BankName = New System.Windows.Forms.TextBox()
        Me.Lbl_BankNumber = New System.Windows.Forms.Label()
        Me.Txt_Cus_BookNumber = New System.Windows.Forms.TextBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Combo_pic_Y = New System.Windows.Forms.ComboBox()
        Me.Combo_pic_X = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Btn_AdNew = New DevExpress.XtraEditors.SimpleButton()
        Me.Btn_Delete = New DevExpress.XtraEditors.SimpleButton()
        Me.Btn_SenOunt = New DevExpress.XtraEditors.SimpleButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txt_Cus_Taxid = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt_Cus_BookName = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt_Cus_Email = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt_Cus_Phone = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_Cus_Add2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_Cus_Add = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_Cus_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_Cus_Name_Last = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Print_TH_EN = New System.Windows.Forms.ComboBox()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Cus_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Btn_Save)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 384)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(779, 58)
        Me.PanelControl1.TabIndex = 196
        '
        'Btn_Save
        '
        Me.Btn_Save.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Save.Appearance.Options.UseFont = True
        Me.Btn_Save.Appearance.Options.UseForeColor = True
        Me.Btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Save.Location = New System.Drawing.Point(249, 11)
        Me.Btn_Save.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Save.Name = "Btn_Save"
        Me.Btn_Save.Size = New System.Drawing.Size(165, 37)
        Me.Btn_Save.TabIndex = 25
        Me.Btn_Save.Text = "บันทึกข้อมูล"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.LabelControl1)
        Me.GroupControl3.Controls.Add(Me.Combo_Print_TH_EN)
        Me.GroupControl3.Controls.Add(Me.Label9)
        Me.GroupControl3.Controls.Add(Me.Txt_Cus_BankName)
        Me.GroupControl3.Controls.Add(Me.Lbl_BankNumber)
        Me.GroupControl3.Controls.Add(Me.Txt_Cus_BookNumber)
        Me.GroupControl3.Controls.Add(Me.LabelControl9)
        Me.GroupControl3.Controls.Add(Me.LabelControl8)
        Me.GroupControl3.Controls.Add(Me.ComboBox3)
        Me.GroupControl3.Controls.Add(Me.Combo_pic_Y)
        Me.GroupControl3.Controls.Add(Me.Combo_pic_X)
        Me.GroupControl3.Controls.Add(Me.GroupBox2)
        Me.GroupControl3.Controls.Add(Me.Btn_AdNew)
        Me.GroupControl3.Controls.Add(Me.Btn_Delete)
        Me.GroupControl3.Controls.Add(Me.Btn_SenOunt)
        Me.GroupControl3.Controls.Add(Me.Label8)
        Me.GroupControl3.Controls.Add(Me.txt_Cus_Taxid)
        Me.GroupControl3.Controls.Add(Me.Label7)
        Me.GroupControl3.Controls.Add(Me.txt_Cus_BookName)
        Me.GroupControl3.Controls.Add(Me.Label6)
        Me.GroupControl3.Controls.Add(Me.txt_Cus_Email)
        Me.GroupControl3.Controls.Add(Me.Label5)
        Me.GroupControl3.Controls.Add(Me.txt_Cus_Phone)
        Me.GroupControl3.Controls.Add(Me.Label4)
        Me.GroupControl3.Controls.Add(Me.txt_Cus_Add2)
        Me.GroupControl3.Controls.Add(Me.Label3)
        Me.GroupControl3.Controls.Add(Me.txt_Cus_Add)
        Me.GroupControl3.Controls.Add(Me.Label1)
        Me.GroupControl3.Controls.Add(Me.txt_Cus_ID)
        Me.GroupControl3.Controls.Add(Me.Label2)
        Me.GroupControl3.Controls.Add(Me.txt_Cus_Name_Last)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(779, 384)
        Me.GroupControl3.TabIndex = 197
        Me.GroupControl3.Text = "จัดการข้อมูลลูกหนี้เจ้าหนี้"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(53, 285)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(54, 18)
        Me.Label9.TabIndex = 216
        Me.Label9.Text = "ธนาคาร"
        '
        'Txt_Cus_BankName
        '
        Me.Txt_Cus_BankName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Cus_BankName.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Cus_BankName.Location = New System.Drawing.Point(122, 282)
        Me.Txt_Cus_BankName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Cus_BankName.Name = "Txt_Cus_BankName"
        Me.Txt_Cus_BankName.Size = New System.Drawing.Size(413, 26)
        Me.Txt_Cus_BankName.TabIndex = 215
        '
        'Lbl_BankNumber
        '
        Me.Lbl_BankNumber.AutoSize = True
        Me.Lbl_BankNumber.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_BankNumber.Location = New System.Drawing.Point(8, 254)
        Me.Lbl_BankNumber.Name = "Lbl_BankNumber"
        Me.Lbl_BankNumber.Size = New System.Drawing.Size(99, 18)
        Me.Lbl_BankNumber.TabIndex = 214
        Me.Lbl_BankNumber.Text = "เลขที่สมุดบัญชี"
        '
        'Txt_Cus_BookNumber
        '
        Me.Txt_Cus_BookNumber.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Cus_BookNumber.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Cus_BookNumber.Location = New System.Drawing.Point(122, 251)
        Me.Txt_Cus_BookNumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Cus_BookNumber.Name = "Txt_Cus_BookNumber"
        Me.Txt_Cus_BookNumber.Size = New System.Drawing.Size(413, 26)
        Me.Txt_Cus_BookNumber.TabIndex = 213
        '
        'LabelControl9
        '
        Me.LabelControl9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl9.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl9.Appearance.Options.UseBackColor = True
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(550, 192)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl9.TabIndex = 212
        Me.LabelControl9.Text = "ความละเอียด"
        '
        'LabelControl8
        '
        Me.LabelControl8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl8.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl8.Appearance.Options.UseBackColor = True
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Location = New System.Drawing.Point(668, 189)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(7, 16)
        Me.LabelControl8.TabIndex = 211
        Me.LabelControl8.Text = "x"
        '
        'ComboBox3
        '
        Me.ComboBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"JPEG", "PNG"})
        Me.ComboBox3.Location = New System.Drawing.Point(726, 188)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox3.TabIndex = 208
        Me.ComboBox3.Text = "JPEG"
        '
        'Combo_pic_Y
        '
        Me.Combo_pic_Y.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_pic_Y.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_pic_Y.FormattingEnabled = True
        Me.Combo_pic_Y.Items.AddRange(New Object() {"100", "150", "200", "250"})
        Me.Combo_pic_Y.Location = New System.Drawing.Point(683, 188)
        Me.Combo_pic_Y.Name = "Combo_pic_Y"
        Me.Combo_pic_Y.Size = New System.Drawing.Size(39, 21)
        Me.Combo_pic_Y.TabIndex = 210
        Me.Combo_pic_Y.Text = "150"
        '
        'Combo_pic_X
        '
        Me.Combo_pic_X.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_pic_X.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_pic_X.FormattingEnabled = True
        Me.Combo_pic_X.Items.AddRange(New Object() {"100", "150", "200", "250"})
        Me.Combo_pic_X.Location = New System.Drawing.Point(623, 188)
        Me.Combo_pic_X.Name = "Combo_pic_X"
        Me.Combo_pic_X.Size = New System.Drawing.Size(39, 21)
        Me.Combo_pic_X.TabIndex = 209
        Me.Combo_pic_X.Text = "150"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.PictureBox1)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(632, 35)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(142, 147)
        Me.GroupBox2.TabIndex = 205
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ภาพ QR  สแกนรับโอน"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.icon_nopicture
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(3, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(136, 125)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Btn_AdNew
        '
        Me.Btn_AdNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_AdNew.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_AdNew.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_AdNew.Appearance.Options.UseFont = True
        Me.Btn_AdNew.Appearance.Options.UseForeColor = True
        Me.Btn_AdNew.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_AdNew.ImageOptions.Image = CType(resources.GetObject("Btn_AdNew.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_AdNew.Location = New System.Drawing.Point(550, 64)
        Me.Btn_AdNew.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_AdNew.Name = "Btn_AdNew"
        Me.Btn_AdNew.Size = New System.Drawing.Size(77, 23)
        Me.Btn_AdNew.TabIndex = 204
        Me.Btn_AdNew.Text = "เลือก"
        '
        'Btn_Delete
        '
        Me.Btn_Delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Delete.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Delete.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Btn_Delete.Appearance.Options.UseFont = True
        Me.Btn_Delete.Appearance.Options.UseForeColor = True
        Me.Btn_Delete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Delete.ImageOptions.Image = CType(resources.GetObject("Btn_Delete.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Delete.Location = New System.Drawing.Point(550, 92)
        Me.Btn_Delete.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Delete.Name = "Btn_Delete"
        Me.Btn_Delete.Size = New System.Drawing.Size(77, 23)
        Me.Btn_Delete.TabIndex = 206
        Me.Btn_Delete.Text = "ลบออก"
        '
        'Btn_SenOunt
        '
        Me.Btn_SenOunt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_SenOunt.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_SenOunt.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_SenOunt.Appearance.Options.UseFont = True
        Me.Btn_SenOunt.Appearance.Options.UseForeColor = True
        Me.Btn_SenOunt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_SenOunt.ImageOptions.Image = CType(resources.GetObject("Btn_SenOunt.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_SenOunt.Location = New System.Drawing.Point(550, 123)
        Me.Btn_SenOunt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_SenOunt.Name = "Btn_SenOunt"
        Me.Btn_SenOunt.Size = New System.Drawing.Size(77, 23)
        Me.Btn_SenOunt.TabIndex = 207
        Me.Btn_SenOunt.Text = "ส่งออก"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(27, 319)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 16)
        Me.Label8.TabIndex = 203
        Me.Label8.Text = "เลขผู้เสียภาษี"
        '
        'txt_Cus_Taxid
        '
        Me.txt_Cus_Taxid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_Cus_Taxid.BackColor = System.Drawing.Color.White
        Me.txt_Cus_Taxid.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cus_Taxid.ForeColor = System.Drawing.Color.Black
        Me.txt_Cus_Taxid.Location = New System.Drawing.Point(122, 314)
        Me.txt_Cus_Taxid.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Cus_Taxid.Name = "txt_Cus_Taxid"
        Me.txt_Cus_Taxid.Size = New System.Drawing.Size(413, 26)
        Me.txt_Cus_Taxid.TabIndex = 202
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(24, 222)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(83, 18)
        Me.Label7.TabIndex = 201
        Me.Label7.Text = "ชื่อสมุดบัญชี"
        '
        'txt_Cus_BookName
        '
        Me.txt_Cus_BookName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_Cus_BookName.BackColor = System.Drawing.Color.White
        Me.txt_Cus_BookName.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cus_BookName.ForeColor = System.Drawing.Color.Black
        Me.txt_Cus_BookName.Location = New System.Drawing.Point(122, 219)
        Me.txt_Cus_BookName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Cus_BookName.Name = "txt_Cus_BookName"
        Me.txt_Cus_BookName.Size = New System.Drawing.Size(413, 26)
        Me.txt_Cus_BookName.TabIndex = 200
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(56, 188)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 18)
        Me.Label6.TabIndex = 199
        Me.Label6.Text = "อีเมลล์"
        '
        'txt_Cus_Email
        '
        Me.txt_Cus_Email.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_Cus_Email.BackColor = System.Drawing.Color.White
        Me.txt_Cus_Email.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cus_Email.ForeColor = System.Drawing.Color.Black
        Me.txt_Cus_Email.Location = New System.Drawing.Point(122, 188)
        Me.txt_Cus_Email.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Cus_Email.Name = "txt_Cus_Email"
        Me.txt_Cus_Email.Size = New System.Drawing.Size(413, 26)
        Me.txt_Cus_Email.TabIndex = 198
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(44, 159)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 18)
        Me.Label5.TabIndex = 197
        Me.Label5.Text = "เบอร์โทร"
        '
        'txt_Cus_Phone
        '
        Me.txt_Cus_Phone.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_Cus_Phone.BackColor = System.Drawing.Color.White
        Me.txt_Cus_Phone.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cus_Phone.ForeColor = System.Drawing.Color.Black
        Me.txt_Cus_Phone.Location = New System.Drawing.Point(122, 156)
        Me.txt_Cus_Phone.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Cus_Phone.Name = "txt_Cus_Phone"
        Me.txt_Cus_Phone.Size = New System.Drawing.Size(413, 26)
        Me.txt_Cus_Phone.TabIndex = 196
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(75, 127)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(28, 18)
        Me.Label4.TabIndex = 195
        Me.Label4.Text = "(2)"
        '
        'txt_Cus_Add2
        '
        Me.txt_Cus_Add2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_Cus_Add2.BackColor = System.Drawing.Color.White
        Me.txt_Cus_Add2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cus_Add2.ForeColor = System.Drawing.Color.Black
        Me.txt_Cus_Add2.Location = New System.Drawing.Point(122, 124)
        Me.txt_Cus_Add2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Cus_Add2.Name = "txt_Cus_Add2"
        Me.txt_Cus_Add2.Size = New System.Drawing.Size(413, 26)
        Me.txt_Cus_Add2.TabIndex = 194
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(38, 93)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 18)
        Me.Label3.TabIndex = 193
        Me.Label3.Text = "ที่อยู่..(1)"
        '
        'txt_Cus_Add
        '
        Me.txt_Cus_Add.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_Cus_Add.BackColor = System.Drawing.Color.White
        Me.txt_Cus_Add.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cus_Add.ForeColor = System.Drawing.Color.Black
        Me.txt_Cus_Add.Location = New System.Drawing.Point(122, 93)
        Me.txt_Cus_Add.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Cus_Add.Name = "txt_Cus_Add"
        Me.txt_Cus_Add.Size = New System.Drawing.Size(413, 26)
        Me.txt_Cus_Add.TabIndex = 192
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(72, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 18)
        Me.Label1.TabIndex = 191
        Me.Label1.Text = "รหัส"
        '
        'txt_Cus_ID
        '
        Me.txt_Cus_ID.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_Cus_ID.Location = New System.Drawing.Point(122, 32)
        Me.txt_Cus_ID.Name = "txt_Cus_ID"
        Me.txt_Cus_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cus_ID.Properties.Appearance.Options.UseFont = True
        Me.txt_Cus_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_Cus_ID.Size = New System.Drawing.Size(412, 24)
        Me.txt_Cus_ID.TabIndex = 190
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 18)
        Me.Label2.TabIndex = 189
        Me.Label2.Text = "ชื่อ-นามสกุล"
        '
        'txt_Cus_Name_Last
        '
        Me.txt_Cus_Name_Last.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_Cus_Name_Last.BackColor = System.Drawing.Color.White
        Me.txt_Cus_Name_Last.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cus_Name_Last.ForeColor = System.Drawing.Color.Black
        Me.txt_Cus_Name_Last.Location = New System.Drawing.Point(122, 61)
        Me.txt_Cus_Name_Last.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Cus_Name_Last.Name = "txt_Cus_Name_Last"
        Me.txt_Cus_Name_Last.Size = New System.Drawing.Size(413, 26)
        Me.txt_Cus_Name_Last.TabIndex = 39
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(249, 348)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(171, 16)
        Me.LabelControl1.TabIndex = 218
        Me.LabelControl1.Text = "พิมพ์ใบเสร็จรับเงิน Label 80mm"
        '
        'Combo_Print_TH_EN
        '
        Me.Combo_Print_TH_EN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_Print_TH_EN.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Print_TH_EN.FormattingEnabled = True
        Me.Combo_Print_TH_EN.Items.AddRange(New Object() {"TH", "EN"})
        Me.Combo_Print_TH_EN.Location = New System.Drawing.Point(440, 345)
        Me.Combo_Print_TH_EN.Name = "Combo_Print_TH_EN"
        Me.Combo_Print_TH_EN.Size = New System.Drawing.Size(94, 24)
        Me.Combo_Print_TH_EN.TabIndex = 217
        '
        'frm_Customer_Ad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(779, 442)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "frm_Customer_Ad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ข้อมูลลูกค้า-เจ้าหนี้"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Cus_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label9 As Label
    Friend WithEvents Txt_Cus_BankName As TextBox
    Friend WithEvents Lbl_BankNumber As Label
    Friend WithEvents Txt_Cus_BookNumber As TextBox
    Friend WithEvents Combo_pic_Y As ComboBox
    Friend WithEvents Combo_pic_X As ComboBox
    Friend WithEvents Btn_AdNew As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Btn_Delete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Btn_SenOunt As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label8 As Label
    Friend WithEvents txt_Cus_Taxid As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents txt_Cus_BookName As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents txt_Cus_Email As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents txt_Cus_Phone As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents txt_Cus_Add2 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents txt_Cus_Add As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents txt_Cus_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Label2 As Label
    Friend WithEvents txt_Cus_Name_Last As TextBox
    Friend WithEvents Combo_Print_TH_EN As ComboBox
End Class
