<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_BookAdnew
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_BookAdnew))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Btn_Save = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.Btn_Edit_Book_ID = New DevExpress.XtraEditors.SimpleButton()
        Me.Chk_ALert_sen = New System.Windows.Forms.CheckBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_pic_Y = New System.Windows.Forms.ComboBox()
        Me.Combo_pic_X = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Btn_SenOunt = New DevExpress.XtraEditors.SimpleButton()
        Me.Btn_Delete = New DevExpress.XtraEditors.SimpleButton()
        Me.Btn_AdNew = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ToggleSwitch1 = New DevExpress.XtraEditors.ToggleSwitch()
        Me.GroupBox_Line = New System.Windows.Forms.GroupBox()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Userid_line = New System.Windows.Forms.TextBox()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Register_Line = New System.Windows.Forms.LinkLabel()
        Me.Txt_Access_Token_Line = New System.Windows.Forms.TextBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Book_name = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Book_ID = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Shop_ID = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Shop_Select = New System.Windows.Forms.ComboBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Txt_Groupid_Line = New System.Windows.Forms.TextBox()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToggleSwitch1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_Line.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Btn_Save)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 491)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(825, 60)
        Me.PanelControl1.TabIndex = 124
        '
        'Btn_Save
        '
        Me.Btn_Save.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Save.Appearance.Options.UseFont = True
        Me.Btn_Save.Appearance.Options.UseForeColor = True
        Me.Btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Save.ImageOptions.Image = CType(resources.GetObject("Btn_Save.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Save.Location = New System.Drawing.Point(351, 10)
        Me.Btn_Save.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Save.Name = "Btn_Save"
        Me.Btn_Save.Size = New System.Drawing.Size(199, 37)
        Me.Btn_Save.TabIndex = 25
        Me.Btn_Save.Text = "บันทึกข้อมูล"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.Btn_Edit_Book_ID)
        Me.GroupControl2.Controls.Add(Me.Chk_ALert_sen)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.LabelControl9)
        Me.GroupControl2.Controls.Add(Me.LabelControl8)
        Me.GroupControl2.Controls.Add(Me.Combo_pic_Y)
        Me.GroupControl2.Controls.Add(Me.Combo_pic_X)
        Me.GroupControl2.Controls.Add(Me.ComboBox3)
        Me.GroupControl2.Controls.Add(Me.Btn_SenOunt)
        Me.GroupControl2.Controls.Add(Me.Btn_Delete)
        Me.GroupControl2.Controls.Add(Me.Btn_AdNew)
        Me.GroupControl2.Controls.Add(Me.GroupBox2)
        Me.GroupControl2.Controls.Add(Me.ToggleSwitch1)
        Me.GroupControl2.Controls.Add(Me.GroupBox_Line)
        Me.GroupControl2.Controls.Add(Me.Txt_Book_name)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.Txt_Book_ID)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.Lbl_Shop_ID)
        Me.GroupControl2.Controls.Add(Me.Combo_Shop_Select)
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(825, 491)
        Me.GroupControl2.TabIndex = 125
        Me.GroupControl2.Text = "จัดการสมุดบัญชี"
        '
        'Btn_Edit_Book_ID
        '
        Me.Btn_Edit_Book_ID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Edit_Book_ID.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Edit_Book_ID.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Edit_Book_ID.Appearance.Options.UseFont = True
        Me.Btn_Edit_Book_ID.Appearance.Options.UseForeColor = True
        Me.Btn_Edit_Book_ID.ImageOptions.Image = CType(resources.GetObject("Btn_Edit_Book_ID.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Edit_Book_ID.Location = New System.Drawing.Point(497, 67)
        Me.Btn_Edit_Book_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Edit_Book_ID.Name = "Btn_Edit_Book_ID"
        Me.Btn_Edit_Book_ID.Size = New System.Drawing.Size(54, 24)
        Me.Btn_Edit_Book_ID.TabIndex = 180
        Me.Btn_Edit_Book_ID.Text = "Edit"
        '
        'Chk_ALert_sen
        '
        Me.Chk_ALert_sen.AutoSize = True
        Me.Chk_ALert_sen.Location = New System.Drawing.Point(258, 154)
        Me.Chk_ALert_sen.Name = "Chk_ALert_sen"
        Me.Chk_ALert_sen.Size = New System.Drawing.Size(156, 20)
        Me.Chk_ALert_sen.TabIndex = 179
        Me.Chk_ALert_sen.Text = "แจ้งเตือนผู้ใช้งานก่อนส่ง"
        Me.Chk_ALert_sen.UseVisualStyleBackColor = True
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl3.Appearance.Options.UseBackColor = True
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(21, 155)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(88, 16)
        Me.LabelControl3.TabIndex = 178
        Me.LabelControl3.Text = "ส่งข้อความไลน์"
        '
        'LabelControl9
        '
        Me.LabelControl9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl9.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl9.Appearance.Options.UseBackColor = True
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(552, 152)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(93, 16)
        Me.LabelControl9.TabIndex = 177
        Me.LabelControl9.Text = "ความละเอียดภาพ"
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
        Me.LabelControl8.Location = New System.Drawing.Point(704, 153)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(7, 16)
        Me.LabelControl8.TabIndex = 176
        Me.LabelControl8.Text = "x"
        '
        'Combo_pic_Y
        '
        Me.Combo_pic_Y.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_pic_Y.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_pic_Y.FormattingEnabled = True
        Me.Combo_pic_Y.Items.AddRange(New Object() {"100", "150", "200", "250"})
        Me.Combo_pic_Y.Location = New System.Drawing.Point(717, 151)
        Me.Combo_pic_Y.Name = "Combo_pic_Y"
        Me.Combo_pic_Y.Size = New System.Drawing.Size(41, 21)
        Me.Combo_pic_Y.TabIndex = 175
        Me.Combo_pic_Y.Text = "100"
        '
        'Combo_pic_X
        '
        Me.Combo_pic_X.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_pic_X.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_pic_X.FormattingEnabled = True
        Me.Combo_pic_X.Items.AddRange(New Object() {"100", "150", "200", "250"})
        Me.Combo_pic_X.Location = New System.Drawing.Point(651, 151)
        Me.Combo_pic_X.Name = "Combo_pic_X"
        Me.Combo_pic_X.Size = New System.Drawing.Size(47, 21)
        Me.Combo_pic_X.TabIndex = 174
        Me.Combo_pic_X.Text = "100"
        '
        'ComboBox3
        '
        Me.ComboBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"JPEG", "PNG"})
        Me.ComboBox3.Location = New System.Drawing.Point(762, 151)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox3.TabIndex = 173
        Me.ComboBox3.Text = "JPEG"
        '
        'Btn_SenOunt
        '
        Me.Btn_SenOunt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_SenOunt.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_SenOunt.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_SenOunt.Appearance.Options.UseFont = True
        Me.Btn_SenOunt.Appearance.Options.UseForeColor = True
        Me.Btn_SenOunt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_SenOunt.ImageOptions.Image = My.Resources.Resources.importimage_16x16
        Me.Btn_SenOunt.Location = New System.Drawing.Point(590, 107)
        Me.Btn_SenOunt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_SenOunt.Name = "Btn_SenOunt"
        Me.Btn_SenOunt.Size = New System.Drawing.Size(70, 25)
        Me.Btn_SenOunt.TabIndex = 172
        Me.Btn_SenOunt.Text = "ส่งออก"
        '
        'Btn_Delete
        '
        Me.Btn_Delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Delete.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Delete.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Btn_Delete.Appearance.Options.UseFont = True
        Me.Btn_Delete.Appearance.Options.UseForeColor = True
        Me.Btn_Delete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Delete.ImageOptions.Image = My.Resources.Resources.clear_16x16
        Me.Btn_Delete.Location = New System.Drawing.Point(590, 74)
        Me.Btn_Delete.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Delete.Name = "Btn_Delete"
        Me.Btn_Delete.Size = New System.Drawing.Size(70, 25)
        Me.Btn_Delete.TabIndex = 171
        Me.Btn_Delete.Text = "ลบออก"
        '
        'Btn_AdNew
        '
        Me.Btn_AdNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_AdNew.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_AdNew.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_AdNew.Appearance.Options.UseFont = True
        Me.Btn_AdNew.Appearance.Options.UseForeColor = True
        Me.Btn_AdNew.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_AdNew.ImageOptions.Image = My.Resources.Resources.insertfloatingobjectimage_16x16
        Me.Btn_AdNew.Location = New System.Drawing.Point(590, 42)
        Me.Btn_AdNew.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_AdNew.Name = "Btn_AdNew"
        Me.Btn_AdNew.Size = New System.Drawing.Size(70, 25)
        Me.Btn_AdNew.TabIndex = 169
        Me.Btn_AdNew.Text = "เลือก"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.PictureBox1)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(683, 28)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(128, 113)
        Me.GroupBox2.TabIndex = 170
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "รูปภาพโลโก้"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.icon_nopicture
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(3, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(122, 91)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'ToggleSwitch1
        '
        Me.ToggleSwitch1.Location = New System.Drawing.Point(137, 150)
        Me.ToggleSwitch1.Name = "ToggleSwitch1"
        Me.ToggleSwitch1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToggleSwitch1.Properties.Appearance.Options.UseFont = True
        Me.ToggleSwitch1.Properties.OffText = "Off"
        Me.ToggleSwitch1.Properties.OnText = "On"
        Me.ToggleSwitch1.Size = New System.Drawing.Size(94, 25)
        Me.ToggleSwitch1.TabIndex = 31
        '
        'GroupBox_Line
        '
        Me.GroupBox_Line.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Line.Controls.Add(Me.Txt_Groupid_Line)
        Me.GroupBox_Line.Controls.Add(Me.LabelControl13)
        Me.GroupBox_Line.Controls.Add(Me.LabelControl12)
        Me.GroupBox_Line.Controls.Add(Me.txt_Userid_line)
        Me.GroupBox_Line.Controls.Add(Me.LabelControl11)
        Me.GroupBox_Line.Controls.Add(Me.LabelControl10)
        Me.GroupBox_Line.Controls.Add(Me.Lbl_Register_Line)
        Me.GroupBox_Line.Controls.Add(Me.Txt_Access_Token_Line)
        Me.GroupBox_Line.Controls.Add(Me.LabelControl6)
        Me.GroupBox_Line.Controls.Add(Me.LabelControl5)
        Me.GroupBox_Line.Controls.Add(Me.LabelControl4)
        Me.GroupBox_Line.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Line.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_Line.Location = New System.Drawing.Point(10, 180)
        Me.GroupBox_Line.Name = "GroupBox_Line"
        Me.GroupBox_Line.Size = New System.Drawing.Size(800, 305)
        Me.GroupBox_Line.TabIndex = 30
        Me.GroupBox_Line.TabStop = False
        Me.GroupBox_Line.Text = "LINE Messaging API การส่งข้อมความทางไลน์"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl12.Appearance.Options.UseBackColor = True
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Location = New System.Drawing.Point(259, 287)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(250, 14)
        Me.LabelControl12.TabIndex = 187
        Me.LabelControl12.Text = "** จำนวนครั้งในการส่งขึ้นอยู่กับผู้ให้บริการ Line **"
        '
        'txt_Userid_line
        '
        Me.txt_Userid_line.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_Userid_line.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Userid_line.Location = New System.Drawing.Point(259, 99)
        Me.txt_Userid_line.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Userid_line.Name = "txt_Userid_line"
        Me.txt_Userid_line.Size = New System.Drawing.Size(529, 23)
        Me.txt_Userid_line.TabIndex = 185
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl11.Appearance.Options.UseBackColor = True
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Location = New System.Drawing.Point(21, 102)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(113, 16)
        Me.LabelControl11.TabIndex = 186
        Me.LabelControl11.Text = "3. User ID ของคุณ"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl10.Appearance.Options.UseBackColor = True
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Location = New System.Drawing.Point(248, 265)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(387, 16)
        Me.LabelControl10.TabIndex = 184
        Me.LabelControl10.Text = "** ข้อความที่ส่งจะถูกส่งไปเมื่อมีการบันทึกข้อมูลรายรับ-รายจ่าย**"
        '
        'Lbl_Register_Line
        '
        Me.Lbl_Register_Line.AutoSize = True
        Me.Lbl_Register_Line.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Register_Line.Location = New System.Drawing.Point(78, 69)
        Me.Lbl_Register_Line.Name = "Lbl_Register_Line"
        Me.Lbl_Register_Line.Size = New System.Drawing.Size(216, 16)
        Me.Lbl_Register_Line.TabIndex = 182
        Me.Lbl_Register_Line.TabStop = True
        Me.Lbl_Register_Line.Text = "https://developers.line.biz/en/"
        '
        'Txt_Access_Token_Line
        '
        Me.Txt_Access_Token_Line.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Access_Token_Line.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Access_Token_Line.Location = New System.Drawing.Point(259, 130)
        Me.Txt_Access_Token_Line.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Access_Token_Line.Multiline = True
        Me.Txt_Access_Token_Line.Name = "Txt_Access_Token_Line"
        Me.Txt_Access_Token_Line.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Access_Token_Line.Size = New System.Drawing.Size(529, 96)
        Me.Txt_Access_Token_Line.TabIndex = 179
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl6.Appearance.Options.UseBackColor = True
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(21, 133)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(209, 16)
        Me.LabelControl6.TabIndex = 181
        Me.LabelControl6.Text = "4. Channel Access Token ของคุณ"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl5.Appearance.Options.UseBackColor = True
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(21, 69)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(41, 16)
        Me.LabelControl5.TabIndex = 180
        Me.LabelControl5.Text = "2. ไปที่"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl4.Appearance.Options.UseBackColor = True
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(21, 42)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(588, 16)
        Me.LabelControl4.TabIndex = 179
        Me.LabelControl4.Text = "1. สร้าง LINE Official Account และตั้งค่า Channel Access Token (จาก LINE Develop" & _
    "ers Console)"
        '
        'Txt_Book_name
        '
        Me.Txt_Book_name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Book_name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Book_name.Location = New System.Drawing.Point(137, 95)
        Me.Txt_Book_name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Book_name.Name = "Txt_Book_name"
        Me.Txt_Book_name.Size = New System.Drawing.Size(413, 26)
        Me.Txt_Book_name.TabIndex = 29
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(10, 100)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(75, 16)
        Me.LabelControl1.TabIndex = 28
        Me.LabelControl1.Text = "ชื่อสมุดบัญชี"
        '
        'Txt_Book_ID
        '
        Me.Txt_Book_ID.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Book_ID.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Book_ID.Location = New System.Drawing.Point(137, 65)
        Me.Txt_Book_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Book_ID.Name = "Txt_Book_ID"
        Me.Txt_Book_ID.Size = New System.Drawing.Size(354, 26)
        Me.Txt_Book_ID.TabIndex = 27
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(10, 67)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(112, 16)
        Me.LabelControl2.TabIndex = 26
        Me.LabelControl2.Text = "หมายเลขสมุดบัญชี"
        '
        'Lbl_Shop_ID
        '
        Me.Lbl_Shop_ID.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Shop_ID.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Shop_ID.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Shop_ID.Appearance.Options.UseBackColor = True
        Me.Lbl_Shop_ID.Appearance.Options.UseFont = True
        Me.Lbl_Shop_ID.Appearance.Options.UseForeColor = True
        Me.Lbl_Shop_ID.Location = New System.Drawing.Point(77, 42)
        Me.Lbl_Shop_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Shop_ID.Name = "Lbl_Shop_ID"
        Me.Lbl_Shop_ID.Size = New System.Drawing.Size(11, 13)
        Me.Lbl_Shop_ID.TabIndex = 25
        Me.Lbl_Shop_ID.Text = "ID"
        '
        'Combo_Shop_Select
        '
        Me.Combo_Shop_Select.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_Shop_Select.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.Combo_Shop_Select.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Combo_Shop_Select.FormattingEnabled = True
        Me.Combo_Shop_Select.Location = New System.Drawing.Point(137, 35)
        Me.Combo_Shop_Select.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_Shop_Select.Name = "Combo_Shop_Select"
        Me.Combo_Shop_Select.Size = New System.Drawing.Size(413, 26)
        Me.Combo_Shop_Select.TabIndex = 24
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl7.Appearance.Options.UseBackColor = True
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(10, 40)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl7.TabIndex = 23
        Me.LabelControl7.Text = "ชื่อหน้าร้าน "
        '
        'OpenFileDialog1
        '
        '
        'SaveFileDialog1
        '
        '
        'Txt_Groupid_Line
        '
        Me.Txt_Groupid_Line.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Groupid_Line.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Groupid_Line.Location = New System.Drawing.Point(259, 234)
        Me.Txt_Groupid_Line.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Groupid_Line.Name = "Txt_Groupid_Line"
        Me.Txt_Groupid_Line.Size = New System.Drawing.Size(529, 23)
        Me.Txt_Groupid_Line.TabIndex = 188
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl13.Appearance.Options.UseBackColor = True
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Location = New System.Drawing.Point(22, 237)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(222, 16)
        Me.LabelControl13.TabIndex = 189
        Me.LabelControl13.Text = "5. Groip id ของคุณ (กรณีส่งเข้าไลน์กลุ่ม)"
        '
        'frm_BookAdnew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(825, 551)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "frm_BookAdnew"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "จัดการสมุดบัญชี"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToggleSwitch1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Line.ResumeLayout(False)
        Me.GroupBox_Line.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Btn_Save As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Btn_Edit_Book_ID As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Chk_ALert_sen As CheckBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_pic_Y As ComboBox
    Friend WithEvents Combo_pic_X As ComboBox
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents Btn_SenOunt As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Btn_Delete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Btn_AdNew As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents ToggleSwitch1 As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents GroupBox_Line As GroupBox
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Register_Line As LinkLabel
    Friend WithEvents Txt_Access_Token_Line As TextBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Book_name As TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Book_ID As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Shop_ID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Shop_Select As ComboBox
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents txt_Userid_line As TextBox
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Groupid_Line As TextBox
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
End Class
