<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_Shop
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Shop))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Txt_Shop_BankName = New System.Windows.Forms.TextBox()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Shop_BookID = New System.Windows.Forms.TextBox()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Shop_BookName = New System.Windows.Forms.TextBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Shop_Taxid = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Email_Password = New System.Windows.Forms.TextBox()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Facebook = New System.Windows.Forms.TextBox()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Reset = New DevExpress.XtraEditors.DropDownButton()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Shop_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.txt_Shop_Email = New System.Windows.Forms.TextBox()
        Me.txt_Shop_Phone = New System.Windows.Forms.TextBox()
        Me.txt_Shop_Address = New System.Windows.Forms.TextBox()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Shop_Name = New System.Windows.Forms.TextBox()
        Me.txt_Shop_Address2 = New System.Windows.Forms.TextBox()
        Me.txt_Shop_Detail = New System.Windows.Forms.TextBox()
        Me.Btn_Delete = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Update = New DevExpress.XtraEditors.CheckButton()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.Chk_Logo_to_Bill = New DevExpress.XtraEditors.CheckEdit()
        Me.Combo_Z_Y = New System.Windows.Forms.ComboBox()
        Me.Combo_Z_X = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Combo_pic_Y = New System.Windows.Forms.ComboBox()
        Me.Combo_pic_X = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Lbl_Name_pic = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Path = New DevExpress.XtraEditors.LabelControl()
        Me.btn_Del_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Selec_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.PictureBox1 = New DevExpress.XtraEditors.PictureEdit()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Edit_item = New System.Windows.Forms.ToolStripMenuItem()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txt_Shop_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.Chk_Logo_to_Bill.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Txt_Shop_BankName)
        Me.GroupControl1.Controls.Add(Me.LabelControl13)
        Me.GroupControl1.Controls.Add(Me.Txt_Shop_BookID)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.Txt_Shop_BookName)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.Txt_Shop_Taxid)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.Txt_Email_Password)
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.Txt_Facebook)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.Btn_Reset)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.txt_Shop_ID)
        Me.GroupControl1.Controls.Add(Me.txt_Shop_Email)
        Me.GroupControl1.Controls.Add(Me.txt_Shop_Phone)
        Me.GroupControl1.Controls.Add(Me.txt_Shop_Address)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.txt_Shop_Name)
        Me.GroupControl1.Controls.Add(Me.txt_Shop_Address2)
        Me.GroupControl1.Controls.Add(Me.txt_Shop_Detail)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(798, 399)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "ข้อมูลหน้าร้านTH"
        '
        'Txt_Shop_BankName
        '
        Me.Txt_Shop_BankName.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_Shop_BankName.Location = New System.Drawing.Point(550, 362)
        Me.Txt_Shop_BankName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Shop_BankName.Name = "Txt_Shop_BankName"
        Me.Txt_Shop_BankName.Size = New System.Drawing.Size(227, 26)
        Me.Txt_Shop_BankName.TabIndex = 212
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Location = New System.Drawing.Point(460, 367)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(66, 16)
        Me.LabelControl13.TabIndex = 211
        Me.LabelControl13.Text = "ชื่อธนาคาร :"
        '
        'Txt_Shop_BookID
        '
        Me.Txt_Shop_BookID.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Shop_BookID.Location = New System.Drawing.Point(137, 362)
        Me.Txt_Shop_BookID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Shop_BookID.Name = "Txt_Shop_BookID"
        Me.Txt_Shop_BookID.Size = New System.Drawing.Size(309, 26)
        Me.Txt_Shop_BookID.TabIndex = 210
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(58, 367)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl11.TabIndex = 209
        Me.LabelControl11.Text = "เลขที่บัญชี :"
        '
        'Txt_Shop_BookName
        '
        Me.Txt_Shop_BookName.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_Shop_BookName.Location = New System.Drawing.Point(137, 331)
        Me.Txt_Shop_BookName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Shop_BookName.Name = "Txt_Shop_BookName"
        Me.Txt_Shop_BookName.Size = New System.Drawing.Size(640, 26)
        Me.Txt_Shop_BookName.TabIndex = 208
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(47, 336)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl9.TabIndex = 207
        Me.LabelControl9.Text = "ชื่อสมุดบัญชี :"
        '
        'Txt_Shop_Taxid
        '
        Me.Txt_Shop_Taxid.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Txt_Shop_Taxid.Location = New System.Drawing.Point(137, 300)
        Me.Txt_Shop_Taxid.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Shop_Taxid.Name = "Txt_Shop_Taxid"
        Me.Txt_Shop_Taxid.Size = New System.Drawing.Size(640, 26)
        Me.Txt_Shop_Taxid.TabIndex = 206
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(79, 305)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl3.TabIndex = 205
        Me.LabelControl3.Text = "Tax id :"
        '
        'Txt_Email_Password
        '
        Me.Txt_Email_Password.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Email_Password.Location = New System.Drawing.Point(550, 238)
        Me.Txt_Email_Password.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Email_Password.Name = "Txt_Email_Password"
        Me.Txt_Email_Password.Size = New System.Drawing.Size(227, 26)
        Me.Txt_Email_Password.TabIndex = 99
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(462, 243)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl12.TabIndex = 98
        Me.LabelControl12.Text = "Password :"
        '
        'Txt_Facebook
        '
        Me.Txt_Facebook.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Facebook.Location = New System.Drawing.Point(137, 269)
        Me.Txt_Facebook.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Facebook.Name = "Txt_Facebook"
        Me.Txt_Facebook.Size = New System.Drawing.Size(640, 26)
        Me.Txt_Facebook.TabIndex = 97
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(60, 274)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl10.TabIndex = 96
        Me.LabelControl10.Text = "Facebook :"
        '
        'Btn_Reset
        '
        Me.Btn_Reset.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Reset.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Reset.Appearance.Options.UseFont = True
        Me.Btn_Reset.Appearance.Options.UseForeColor = True
        Me.Btn_Reset.ImageOptions.Image = CType(resources.GetObject("Btn_Reset.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Reset.Location = New System.Drawing.Point(516, 38)
        Me.Btn_Reset.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Reset.Name = "Btn_Reset"
        Me.Btn_Reset.Size = New System.Drawing.Size(77, 28)
        Me.Btn_Reset.TabIndex = 91
        Me.Btn_Reset.Text = "Re.."
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(36, 107)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(87, 16)
        Me.LabelControl5.TabIndex = 28
        Me.LabelControl5.Text = "ติดต่อสอบถาม :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(72, 177)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl4.TabIndex = 27
        Me.LabelControl4.Text = "ที่อยู่(2) :"
        '
        'txt_Shop_ID
        '
        Me.txt_Shop_ID.Location = New System.Drawing.Point(137, 38)
        Me.txt_Shop_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Shop_ID.Name = "txt_Shop_ID"
        Me.txt_Shop_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Shop_ID.Properties.Appearance.Options.UseFont = True
        Me.txt_Shop_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_Shop_ID.Size = New System.Drawing.Size(373, 24)
        Me.txt_Shop_ID.TabIndex = 18
        Me.txt_Shop_ID.ToolTip = "Auto number"
        '
        'txt_Shop_Email
        '
        Me.txt_Shop_Email.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Shop_Email.Location = New System.Drawing.Point(137, 238)
        Me.txt_Shop_Email.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Shop_Email.Name = "txt_Shop_Email"
        Me.txt_Shop_Email.Size = New System.Drawing.Size(309, 26)
        Me.txt_Shop_Email.TabIndex = 17
        '
        'txt_Shop_Phone
        '
        Me.txt_Shop_Phone.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Shop_Phone.Location = New System.Drawing.Point(137, 207)
        Me.txt_Shop_Phone.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Shop_Phone.Name = "txt_Shop_Phone"
        Me.txt_Shop_Phone.Size = New System.Drawing.Size(640, 26)
        Me.txt_Shop_Phone.TabIndex = 16
        Me.txt_Shop_Phone.Text = "-"
        '
        'txt_Shop_Address
        '
        Me.txt_Shop_Address.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Shop_Address.Location = New System.Drawing.Point(137, 137)
        Me.txt_Shop_Address.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Shop_Address.Multiline = True
        Me.txt_Shop_Address.Name = "txt_Shop_Address"
        Me.txt_Shop_Address.Size = New System.Drawing.Size(640, 30)
        Me.txt_Shop_Address.TabIndex = 15
        Me.txt_Shop_Address.Text = "-"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(83, 243)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(40, 16)
        Me.LabelControl8.TabIndex = 14
        Me.LabelControl8.Text = "Email :"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(39, 212)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl7.TabIndex = 13
        Me.LabelControl7.Text = "เบอร์โทร  Fax :"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(89, 142)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(34, 16)
        Me.LabelControl6.TabIndex = 12
        Me.LabelControl6.Text = "ที่อยู่ :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(98, 72)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(25, 16)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "ชื่อ :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(92, 44)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(31, 16)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "รหัส :"
        '
        'txt_Shop_Name
        '
        Me.txt_Shop_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Shop_Name.Location = New System.Drawing.Point(137, 67)
        Me.txt_Shop_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Shop_Name.Multiline = True
        Me.txt_Shop_Name.Name = "txt_Shop_Name"
        Me.txt_Shop_Name.Size = New System.Drawing.Size(640, 30)
        Me.txt_Shop_Name.TabIndex = 7
        Me.txt_Shop_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Shop_Address2
        '
        Me.txt_Shop_Address2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Shop_Address2.Location = New System.Drawing.Point(137, 172)
        Me.txt_Shop_Address2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Shop_Address2.Multiline = True
        Me.txt_Shop_Address2.Name = "txt_Shop_Address2"
        Me.txt_Shop_Address2.Size = New System.Drawing.Size(640, 30)
        Me.txt_Shop_Address2.TabIndex = 26
        Me.txt_Shop_Address2.Text = "-"
        '
        'txt_Shop_Detail
        '
        Me.txt_Shop_Detail.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Shop_Detail.Location = New System.Drawing.Point(137, 102)
        Me.txt_Shop_Detail.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Shop_Detail.Multiline = True
        Me.txt_Shop_Detail.Name = "txt_Shop_Detail"
        Me.txt_Shop_Detail.Size = New System.Drawing.Size(640, 30)
        Me.txt_Shop_Detail.TabIndex = 24
        Me.txt_Shop_Detail.Text = "-"
        '
        'Btn_Delete
        '
        Me.Btn_Delete.Appearance.Font = New System.Drawing.Font("JasmineUPC", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Delete.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Btn_Delete.Appearance.Options.UseFont = True
        Me.Btn_Delete.Appearance.Options.UseForeColor = True
        Me.Btn_Delete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Delete.Enabled = False
        Me.Btn_Delete.ImageOptions.Image = CType(resources.GetObject("Btn_Delete.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Delete.Location = New System.Drawing.Point(668, 8)
        Me.Btn_Delete.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Delete.Name = "Btn_Delete"
        Me.Btn_Delete.Size = New System.Drawing.Size(136, 38)
        Me.Btn_Delete.TabIndex = 25
        Me.Btn_Delete.Text = "ลบข้อมูล"
        Me.Btn_Delete.Visible = False
        '
        'btn_Save
        '
        Me.btn_Save.Appearance.Font = New System.Drawing.Font("JasmineUPC", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Save.Appearance.ForeColor = System.Drawing.Color.Green
        Me.btn_Save.Appearance.Options.UseFont = True
        Me.btn_Save.Appearance.Options.UseForeColor = True
        Me.btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Save.ImageOptions.Image = CType(resources.GetObject("btn_Save.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Save.Location = New System.Drawing.Point(12, 7)
        Me.btn_Save.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(143, 38)
        Me.btn_Save.TabIndex = 19
        Me.btn_Save.Text = "เพิ่มข้อมูล"
        Me.btn_Save.Visible = False
        '
        'btn_Update
        '
        Me.btn_Update.Appearance.Font = New System.Drawing.Font("JasmineUPC", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Update.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn_Update.Appearance.Options.UseFont = True
        Me.btn_Update.Appearance.Options.UseForeColor = True
        Me.btn_Update.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Update.ImageOptions.Image = CType(resources.GetObject("btn_Update.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Update.Location = New System.Drawing.Point(297, 7)
        Me.btn_Update.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Update.Name = "btn_Update"
        Me.btn_Update.Size = New System.Drawing.Size(171, 38)
        Me.btn_Update.TabIndex = 20
        Me.btn_Update.Text = "แก้ไขข้อมูล"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.Appearance.Options.UseFont = True
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(3, 4)
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(806, 432)
        Me.XtraTabControl1.TabIndex = 2
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(798, 399)
        Me.XtraTabPage1.Text = "1. ข้อมูลหน้าร้าน"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.GroupControl5)
        Me.XtraTabPage3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(798, 399)
        Me.XtraTabPage3.Text = "2. ภาพโลโก้หน้าร้าน"
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.Chk_Logo_to_Bill)
        Me.GroupControl5.Controls.Add(Me.Combo_Z_Y)
        Me.GroupControl5.Controls.Add(Me.Combo_Z_X)
        Me.GroupControl5.Controls.Add(Me.Label2)
        Me.GroupControl5.Controls.Add(Me.Combo_pic_Y)
        Me.GroupControl5.Controls.Add(Me.Combo_pic_X)
        Me.GroupControl5.Controls.Add(Me.Label3)
        Me.GroupControl5.Controls.Add(Me.ComboBox3)
        Me.GroupControl5.Controls.Add(Me.Label1)
        Me.GroupControl5.Controls.Add(Me.Lbl_Name_pic)
        Me.GroupControl5.Controls.Add(Me.Lbl_Path)
        Me.GroupControl5.Controls.Add(Me.btn_Del_Pic)
        Me.GroupControl5.Controls.Add(Me.btn_Selec_Pic)
        Me.GroupControl5.Controls.Add(Me.PictureBox1)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl5.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(798, 399)
        Me.GroupControl5.TabIndex = 39
        Me.GroupControl5.Text = "เพิ่ม - ลบรูปภาพ"
        '
        'Chk_Logo_to_Bill
        '
        Me.Chk_Logo_to_Bill.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chk_Logo_to_Bill.Location = New System.Drawing.Point(504, 304)
        Me.Chk_Logo_to_Bill.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Chk_Logo_to_Bill.Name = "Chk_Logo_to_Bill"
        Me.Chk_Logo_to_Bill.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Chk_Logo_to_Bill.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Chk_Logo_to_Bill.Properties.Appearance.Options.UseFont = True
        Me.Chk_Logo_to_Bill.Properties.Appearance.Options.UseForeColor = True
        Me.Chk_Logo_to_Bill.Properties.Caption = "ใช้พิมพ์ใบเสร็จ"
        Me.Chk_Logo_to_Bill.Size = New System.Drawing.Size(148, 20)
        Me.Chk_Logo_to_Bill.TabIndex = 53
        Me.Chk_Logo_to_Bill.Visible = False
        '
        'Combo_Z_Y
        '
        Me.Combo_Z_Y.FormattingEnabled = True
        Me.Combo_Z_Y.Items.AddRange(New Object() {"10", "20", "30", "40", "50", "60", "70", "80", "90", "100", "10", "120", "130", "140", "150"})
        Me.Combo_Z_Y.Location = New System.Drawing.Point(304, 306)
        Me.Combo_Z_Y.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_Z_Y.Name = "Combo_Z_Y"
        Me.Combo_Z_Y.Size = New System.Drawing.Size(74, 24)
        Me.Combo_Z_Y.TabIndex = 52
        Me.Combo_Z_Y.Text = "100"
        Me.Combo_Z_Y.Visible = False
        '
        'Combo_Z_X
        '
        Me.Combo_Z_X.FormattingEnabled = True
        Me.Combo_Z_X.Items.AddRange(New Object() {"10", "20", "30", "40", "50", "60", "70", "80", "90", "100", "10", "120", "130", "140", "150"})
        Me.Combo_Z_X.Location = New System.Drawing.Point(181, 306)
        Me.Combo_Z_X.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_Z_X.Name = "Combo_Z_X"
        Me.Combo_Z_X.Size = New System.Drawing.Size(74, 24)
        Me.Combo_Z_X.TabIndex = 51
        Me.Combo_Z_X.Text = "100"
        Me.Combo_Z_X.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(14, 310)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 14)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "ขนาดภาพแสดง X , Y"
        Me.Label2.Visible = False
        '
        'Combo_pic_Y
        '
        Me.Combo_pic_Y.FormattingEnabled = True
        Me.Combo_pic_Y.Items.AddRange(New Object() {"50", "100", "150", "200", "250", "300"})
        Me.Combo_pic_Y.Location = New System.Drawing.Point(217, 63)
        Me.Combo_pic_Y.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_pic_Y.Name = "Combo_pic_Y"
        Me.Combo_pic_Y.Size = New System.Drawing.Size(74, 24)
        Me.Combo_pic_Y.TabIndex = 48
        Me.Combo_pic_Y.Text = "250"
        '
        'Combo_pic_X
        '
        Me.Combo_pic_X.FormattingEnabled = True
        Me.Combo_pic_X.Items.AddRange(New Object() {"50", "100", "150", "200", "250", "300"})
        Me.Combo_pic_X.Location = New System.Drawing.Point(128, 63)
        Me.Combo_pic_X.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_pic_X.Name = "Combo_pic_X"
        Me.Combo_pic_X.Size = New System.Drawing.Size(74, 24)
        Me.Combo_pic_X.TabIndex = 47
        Me.Combo_pic_X.Text = "250"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(318, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 14)
        Me.Label3.TabIndex = 49
        Me.Label3.Text = "สกุลไฟล์."
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"JPEG", "PNG"})
        Me.ComboBox3.Location = New System.Drawing.Point(304, 63)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(74, 24)
        Me.ComboBox3.TabIndex = 46
        Me.ComboBox3.Text = "JPEG"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(127, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(141, 14)
        Me.Label1.TabIndex = 45
        Me.Label1.Text = "ความละเอียดไฟล์ภาพบันทึก"
        '
        'Lbl_Name_pic
        '
        Me.Lbl_Name_pic.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Name_pic.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.Lbl_Name_pic.Appearance.Options.UseFont = True
        Me.Lbl_Name_pic.Appearance.Options.UseForeColor = True
        Me.Lbl_Name_pic.Location = New System.Drawing.Point(128, 281)
        Me.Lbl_Name_pic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Name_pic.Name = "Lbl_Name_pic"
        Me.Lbl_Name_pic.Size = New System.Drawing.Size(27, 13)
        Me.Lbl_Name_pic.TabIndex = 38
        Me.Lbl_Name_pic.Text = "Name"
        '
        'Lbl_Path
        '
        Me.Lbl_Path.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Path.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.Lbl_Path.Appearance.Options.UseFont = True
        Me.Lbl_Path.Appearance.Options.UseForeColor = True
        Me.Lbl_Path.Location = New System.Drawing.Point(128, 257)
        Me.Lbl_Path.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Path.Name = "Lbl_Path"
        Me.Lbl_Path.Size = New System.Drawing.Size(22, 13)
        Me.Lbl_Path.TabIndex = 37
        Me.Lbl_Path.Text = "Path"
        '
        'btn_Del_Pic
        '
        Me.btn_Del_Pic.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_Del_Pic.Appearance.Options.UseForeColor = True
        Me.btn_Del_Pic.Location = New System.Drawing.Point(17, 182)
        Me.btn_Del_Pic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Del_Pic.Name = "btn_Del_Pic"
        Me.btn_Del_Pic.Size = New System.Drawing.Size(92, 28)
        Me.btn_Del_Pic.TabIndex = 2
        Me.btn_Del_Pic.Text = "เอาภาพออก"
        '
        'btn_Selec_Pic
        '
        Me.btn_Selec_Pic.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Selec_Pic.Appearance.Options.UseForeColor = True
        Me.btn_Selec_Pic.Location = New System.Drawing.Point(17, 110)
        Me.btn_Selec_Pic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Selec_Pic.Name = "btn_Selec_Pic"
        Me.btn_Selec_Pic.Size = New System.Drawing.Size(92, 28)
        Me.btn_Selec_Pic.TabIndex = 1
        Me.btn_Selec_Pic.Text = "เลือกรูปภาพ"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(153, 96)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureBox1.Size = New System.Drawing.Size(184, 154)
        Me.PictureBox1.TabIndex = 0
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Edit_item})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(149, 26)
        '
        'Btn_Edit_item
        '
        Me.Btn_Edit_item.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Edit_item.ForeColor = System.Drawing.Color.Red
        Me.Btn_Edit_item.Image = CType(resources.GetObject("Btn_Edit_item.Image"), System.Drawing.Image)
        Me.Btn_Edit_item.Name = "Btn_Edit_item"
        Me.Btn_Edit_item.Size = New System.Drawing.Size(148, 22)
        Me.Btn_Edit_item.Text = "Edit แก้ไขรหัส"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.XtraTabControl1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(812, 440)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Btn_Delete)
        Me.PanelControl1.Controls.Add(Me.btn_Update)
        Me.PanelControl1.Controls.Add(Me.btn_Save)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 440)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(812, 61)
        Me.PanelControl1.TabIndex = 4
        '
        'frm_Shop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(812, 501)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frm_Shop.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_Shop"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "จัดการข้อมูลหน้าร้าน"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txt_Shop_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.Chk_Logo_to_Bill.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_Update As DevExpress.XtraEditors.CheckButton
    Friend WithEvents txt_Shop_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txt_Shop_Email As TextBox
    Friend WithEvents txt_Shop_Phone As TextBox
    Friend WithEvents txt_Shop_Address As TextBox
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Shop_Name As TextBox
    Friend WithEvents txt_Shop_Detail As TextBox
    Friend WithEvents Btn_Delete As DevExpress.XtraEditors.CheckButton
    Friend WithEvents txt_Shop_Address2 As TextBox
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Lbl_Name_pic As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Path As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btn_Del_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_Selec_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents PictureBox1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_pic_Y As ComboBox
    Friend WithEvents Combo_pic_X As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Combo_Z_Y As ComboBox
    Friend WithEvents Combo_Z_X As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Chk_Logo_to_Bill As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Btn_Reset As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Btn_Edit_item As ToolStripMenuItem
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Txt_Facebook As TextBox
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Email_Password As TextBox
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Shop_Taxid As TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Shop_BookID As TextBox
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Shop_BookName As TextBox
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Shop_BankName As TextBox
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
End Class
