<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Home_ad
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Home_ad))
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.Txt_Foman_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_H_Price_Sale = New System.Windows.Forms.TextBox()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_H_Status = New System.Windows.Forms.ComboBox()
        Me.Txt_Project_Name = New System.Windows.Forms.TextBox()
        Me.Btn_Search_Project = New DevExpress.XtraEditors.CheckButton()
        Me.Txt_Project_ID = New System.Windows.Forms.TextBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Post_ID = New System.Windows.Forms.TextBox()
        Me.Txt_Add7 = New System.Windows.Forms.TextBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Add6 = New System.Windows.Forms.TextBox()
        Me.Txt_Add5 = New System.Windows.Forms.TextBox()
        Me.Txt_Add4 = New System.Windows.Forms.TextBox()
        Me.Txt_Add3 = New System.Windows.Forms.TextBox()
        Me.Txt_Add2 = New System.Windows.Forms.TextBox()
        Me.Txt_Add1 = New System.Windows.Forms.TextBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Home_Detail = New System.Windows.Forms.TextBox()
        Me.Txt_Home_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Home_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Amont_Day = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker2_End = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1_Start = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btn_Sen_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.btn_Del_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.btn_Selec_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        CType(Me.Txt_Home_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(1194, 22)
        Me.Lbl_Title.TabIndex = 46
        Me.Lbl_Title.Text = "จัดการข้อมูลอาคารหรือบ้าน"
        '
        'Txt_Foman_Name
        '
        Me.Txt_Foman_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Foman_Name.Location = New System.Drawing.Point(125, 86)
        Me.Txt_Foman_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Foman_Name.Name = "Txt_Foman_Name"
        Me.Txt_Foman_Name.Size = New System.Drawing.Size(282, 26)
        Me.Txt_Foman_Name.TabIndex = 251
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(42, 90)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(73, 16)
        Me.LabelControl14.TabIndex = 250
        Me.LabelControl14.Text = "ชื่อผู้รับเหมา :"
        '
        'Txt_H_Price_Sale
        '
        Me.Txt_H_Price_Sale.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_H_Price_Sale.Location = New System.Drawing.Point(125, 181)
        Me.Txt_H_Price_Sale.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_H_Price_Sale.Name = "Txt_H_Price_Sale"
        Me.Txt_H_Price_Sale.Size = New System.Drawing.Size(1030, 26)
        Me.Txt_H_Price_Sale.TabIndex = 249
        Me.Txt_H_Price_Sale.Text = "0.00"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Location = New System.Drawing.Point(22, 183)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(93, 16)
        Me.LabelControl8.TabIndex = 248
        Me.LabelControl8.Text = "ราคาสำหรับขาย :"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Location = New System.Drawing.Point(920, 61)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl12.TabIndex = 247
        Me.LabelControl12.Text = "สถานะบ้าน :"
        '
        'Txt_H_Status
        '
        Me.Txt_H_Status.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_H_Status.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_H_Status.BackColor = System.Drawing.Color.White
        Me.Txt_H_Status.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_H_Status.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_H_Status.FormattingEnabled = True
        Me.Txt_H_Status.Items.AddRange(New Object() {"ก่อสร้าง"})
        Me.Txt_H_Status.Location = New System.Drawing.Point(994, 56)
        Me.Txt_H_Status.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_H_Status.Name = "Txt_H_Status"
        Me.Txt_H_Status.Size = New System.Drawing.Size(161, 26)
        Me.Txt_H_Status.TabIndex = 246
        Me.Txt_H_Status.Text = "ก่อสร้าง"
        '
        'Txt_Project_Name
        '
        Me.Txt_Project_Name.BackColor = System.Drawing.Color.White
        Me.Txt_Project_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Project_Name.Location = New System.Drawing.Point(542, 23)
        Me.Txt_Project_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Project_Name.Name = "Txt_Project_Name"
        Me.Txt_Project_Name.ReadOnly = True
        Me.Txt_Project_Name.Size = New System.Drawing.Size(613, 26)
        Me.Txt_Project_Name.TabIndex = 231
        '
        'Btn_Search_Project
        '
        Me.Btn_Search_Project.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Search_Project.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Search_Project.Appearance.Options.UseFont = True
        Me.Btn_Search_Project.Appearance.Options.UseForeColor = True
        Me.Btn_Search_Project.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Search_Project.ImageOptions.Image = Global.ElvoVio._0._0.My.Resources.Resources.zoom_16x16
        Me.Btn_Search_Project.Location = New System.Drawing.Point(413, 23)
        Me.Btn_Search_Project.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Search_Project.Name = "Btn_Search_Project"
        Me.Btn_Search_Project.Size = New System.Drawing.Size(90, 27)
        Me.Btn_Search_Project.TabIndex = 230
        Me.Btn_Search_Project.Text = "เลือกโครงการ"
        '
        'Txt_Project_ID
        '
        Me.Txt_Project_ID.BackColor = System.Drawing.Color.White
        Me.Txt_Project_ID.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Project_ID.Location = New System.Drawing.Point(125, 23)
        Me.Txt_Project_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Project_ID.Name = "Txt_Project_ID"
        Me.Txt_Project_ID.ReadOnly = True
        Me.Txt_Project_ID.Size = New System.Drawing.Size(282, 26)
        Me.Txt_Project_ID.TabIndex = 229
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(34, 28)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl7.TabIndex = 228
        Me.LabelControl7.Text = "รหัสโครงการ  :"
        '
        'Txt_Post_ID
        '
        Me.Txt_Post_ID.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Post_ID.Location = New System.Drawing.Point(994, 151)
        Me.Txt_Post_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Post_ID.Name = "Txt_Post_ID"
        Me.Txt_Post_ID.Size = New System.Drawing.Size(161, 26)
        Me.Txt_Post_ID.TabIndex = 223
        '
        'Txt_Add7
        '
        Me.Txt_Add7.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Add7.Location = New System.Drawing.Point(466, 150)
        Me.Txt_Add7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Add7.Name = "Txt_Add7"
        Me.Txt_Add7.Size = New System.Drawing.Size(426, 26)
        Me.Txt_Add7.TabIndex = 227
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(906, 157)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl5.TabIndex = 221
        Me.LabelControl5.Text = "รหัสไปรษณีย์ :"
        '
        'Txt_Add6
        '
        Me.Txt_Add6.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Add6.Location = New System.Drawing.Point(125, 150)
        Me.Txt_Add6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Add6.Name = "Txt_Add6"
        Me.Txt_Add6.Size = New System.Drawing.Size(282, 26)
        Me.Txt_Add6.TabIndex = 226
        '
        'Txt_Add5
        '
        Me.Txt_Add5.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Add5.Location = New System.Drawing.Point(994, 119)
        Me.Txt_Add5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Add5.Name = "Txt_Add5"
        Me.Txt_Add5.Size = New System.Drawing.Size(161, 26)
        Me.Txt_Add5.TabIndex = 225
        '
        'Txt_Add4
        '
        Me.Txt_Add4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Add4.Location = New System.Drawing.Point(709, 118)
        Me.Txt_Add4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Add4.Name = "Txt_Add4"
        Me.Txt_Add4.Size = New System.Drawing.Size(183, 26)
        Me.Txt_Add4.TabIndex = 224
        '
        'Txt_Add3
        '
        Me.Txt_Add3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Add3.Location = New System.Drawing.Point(466, 118)
        Me.Txt_Add3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Add3.Name = "Txt_Add3"
        Me.Txt_Add3.Size = New System.Drawing.Size(186, 26)
        Me.Txt_Add3.TabIndex = 222
        '
        'Txt_Add2
        '
        Me.Txt_Add2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Add2.Location = New System.Drawing.Point(288, 116)
        Me.Txt_Add2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Add2.Name = "Txt_Add2"
        Me.Txt_Add2.Size = New System.Drawing.Size(119, 26)
        Me.Txt_Add2.TabIndex = 220
        '
        'Txt_Add1
        '
        Me.Txt_Add1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Add1.Location = New System.Drawing.Point(125, 116)
        Me.Txt_Add1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Add1.Name = "Txt_Add1"
        Me.Txt_Add1.Size = New System.Drawing.Size(114, 26)
        Me.Txt_Add1.TabIndex = 219
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(51, 121)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl6.TabIndex = 212
        Me.LabelControl6.Text = "บ้านเลขที่  :"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(410, 156)
        Me.Label18.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(52, 16)
        Me.Label18.TabIndex = 218
        Me.Label18.Text = "จังหวัด :"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(41, 155)
        Me.Label17.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(76, 16)
        Me.Label17.TabIndex = 217
        Me.Label17.Text = "อำเภอ/เขต :"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(945, 125)
        Me.Label16.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(47, 16)
        Me.Label16.TabIndex = 216
        Me.Label16.Text = "ตำบล :"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(660, 124)
        Me.Label15.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(41, 16)
        Me.Label15.TabIndex = 215
        Me.Label15.Text = "ถนน :"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(242, 124)
        Me.Label13.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(42, 16)
        Me.Label13.TabIndex = 213
        Me.Label13.Text = "หมู่ที่ :"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(420, 124)
        Me.Label14.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(42, 16)
        Me.Label14.TabIndex = 214
        Me.Label14.Text = "ซอย :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(465, 92)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl2.TabIndex = 210
        Me.LabelControl2.Text = "รายละเอียด :"
        '
        'Txt_Home_Detail
        '
        Me.Txt_Home_Detail.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Home_Detail.Location = New System.Drawing.Point(542, 86)
        Me.Txt_Home_Detail.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Home_Detail.Multiline = True
        Me.Txt_Home_Detail.Name = "Txt_Home_Detail"
        Me.Txt_Home_Detail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Home_Detail.Size = New System.Drawing.Size(613, 28)
        Me.Txt_Home_Detail.TabIndex = 211
        '
        'Txt_Home_ID
        '
        Me.Txt_Home_ID.EditValue = ""
        Me.Txt_Home_ID.Location = New System.Drawing.Point(125, 55)
        Me.Txt_Home_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Home_ID.Name = "Txt_Home_ID"
        Me.Txt_Home_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Home_ID.Properties.Appearance.Options.UseFont = True
        Me.Txt_Home_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_Home_ID.Size = New System.Drawing.Size(282, 24)
        Me.Txt_Home_ID.TabIndex = 203
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(28, 59)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(87, 16)
        Me.LabelControl1.TabIndex = 202
        Me.LabelControl1.Text = "เลขรหัสตัวบ้าน :"
        '
        'Txt_Home_Name
        '
        Me.Txt_Home_Name.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Home_Name.Location = New System.Drawing.Point(542, 55)
        Me.Txt_Home_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Home_Name.Name = "Txt_Home_Name"
        Me.Txt_Home_Name.Size = New System.Drawing.Size(350, 27)
        Me.Txt_Home_Name.TabIndex = 207
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(450, 61)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(86, 16)
        Me.LabelControl4.TabIndex = 206
        Me.LabelControl4.Text = "ชื่ออาคาร/บ้าน :"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btn_Save)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 362)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1194, 68)
        Me.PanelControl1.TabIndex = 214
        '
        'btn_Save
        '
        Me.btn_Save.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Save.Appearance.Font = New System.Drawing.Font("JasmineUPC", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Save.Appearance.Options.UseFont = True
        Me.btn_Save.Appearance.Options.UseForeColor = True
        Me.btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Save.ImageOptions.Image = CType(resources.GetObject("btn_Save.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Save.Location = New System.Drawing.Point(479, 9)
        Me.btn_Save.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(169, 47)
        Me.btn_Save.TabIndex = 183
        Me.btn_Save.Text = "บันทึกข้อมูล"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 22)
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1194, 336)
        Me.XtraTabControl1.TabIndex = 216
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupBox3)
        Me.XtraTabPage1.Controls.Add(Me.GroupBox1)
        Me.XtraTabPage1.ImageOptions.Image = Global.ElvoVio._0._0.My.Resources.Resources.home_16x16
        Me.XtraTabPage1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1186, 303)
        Me.XtraTabPage1.Text = " 1. ข้อมูลตัวบ้าน  "
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LabelControl18)
        Me.GroupBox3.Controls.Add(Me.Txt_Amont_Day)
        Me.GroupBox3.Controls.Add(Me.LabelControl3)
        Me.GroupBox3.Controls.Add(Me.LabelControl9)
        Me.GroupBox3.Controls.Add(Me.DateTimePicker2_End)
        Me.GroupBox3.Controls.Add(Me.DateTimePicker1_Start)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(8, 227)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1167, 71)
        Me.GroupBox3.TabIndex = 253
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "2. ข้อมูลแผนดำเนินการ"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseForeColor = True
        Me.LabelControl18.Location = New System.Drawing.Point(665, 35)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(58, 16)
        Me.LabelControl18.TabIndex = 294
        Me.LabelControl18.Text = "จำนวนวัน :"
        '
        'Txt_Amont_Day
        '
        Me.Txt_Amont_Day.BackColor = System.Drawing.Color.White
        Me.Txt_Amont_Day.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Amont_Day.Location = New System.Drawing.Point(735, 30)
        Me.Txt_Amont_Day.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Amont_Day.Name = "Txt_Amont_Day"
        Me.Txt_Amont_Day.Size = New System.Drawing.Size(157, 26)
        Me.Txt_Amont_Day.TabIndex = 293
        Me.Txt_Amont_Day.Text = "0"
        Me.Txt_Amont_Day.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(355, 35)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl3.TabIndex = 79
        Me.LabelControl3.Text = "วันที่สิ้นสุด :"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(65, 35)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl9.TabIndex = 78
        Me.LabelControl9.Text = "วันที่เริ่ม :"
        '
        'DateTimePicker2_End
        '
        Me.DateTimePicker2_End.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2_End.Location = New System.Drawing.Point(434, 30)
        Me.DateTimePicker2_End.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.DateTimePicker2_End.Name = "DateTimePicker2_End"
        Me.DateTimePicker2_End.Size = New System.Drawing.Size(206, 25)
        Me.DateTimePicker2_End.TabIndex = 77
        '
        'DateTimePicker1_Start
        '
        Me.DateTimePicker1_Start.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1_Start.Location = New System.Drawing.Point(125, 30)
        Me.DateTimePicker1_Start.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.DateTimePicker1_Start.Name = "DateTimePicker1_Start"
        Me.DateTimePicker1_Start.Size = New System.Drawing.Size(206, 25)
        Me.DateTimePicker1_Start.TabIndex = 76
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Txt_Project_ID)
        Me.GroupBox1.Controls.Add(Me.Txt_Foman_Name)
        Me.GroupBox1.Controls.Add(Me.Txt_Add2)
        Me.GroupBox1.Controls.Add(Me.LabelControl14)
        Me.GroupBox1.Controls.Add(Me.Txt_Add3)
        Me.GroupBox1.Controls.Add(Me.Txt_H_Price_Sale)
        Me.GroupBox1.Controls.Add(Me.Txt_Add1)
        Me.GroupBox1.Controls.Add(Me.LabelControl4)
        Me.GroupBox1.Controls.Add(Me.Txt_Add4)
        Me.GroupBox1.Controls.Add(Me.LabelControl8)
        Me.GroupBox1.Controls.Add(Me.LabelControl6)
        Me.GroupBox1.Controls.Add(Me.Txt_Home_Name)
        Me.GroupBox1.Controls.Add(Me.Txt_Add5)
        Me.GroupBox1.Controls.Add(Me.LabelControl12)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.Txt_Add6)
        Me.GroupBox1.Controls.Add(Me.Txt_H_Status)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Txt_Home_ID)
        Me.GroupBox1.Controls.Add(Me.LabelControl5)
        Me.GroupBox1.Controls.Add(Me.Txt_Project_Name)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Txt_Home_Detail)
        Me.GroupBox1.Controls.Add(Me.Txt_Add7)
        Me.GroupBox1.Controls.Add(Me.Btn_Search_Project)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.Txt_Post_ID)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.LabelControl7)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1167, 218)
        Me.GroupBox1.TabIndex = 252
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "1. ข้อมูลตัวบ้าน"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GroupControl3)
        Me.XtraTabPage2.ImageOptions.Image = CType(resources.GetObject("XtraTabPage2.ImageOptions.Image"), System.Drawing.Image)
        Me.XtraTabPage2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1186, 303)
        Me.XtraTabPage2.Text = "  2. ภาพถ่ายหน้าบ้าน  "
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.GroupBox2)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(1186, 303)
        Me.GroupControl3.TabIndex = 212
        Me.GroupControl3.Text = "2. ภาพถ่ายหน้าบ้าน "
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.PictureBox1)
        Me.GroupBox2.Controls.Add(Me.btn_Sen_Pic)
        Me.GroupBox2.Controls.Add(Me.ComboBox2)
        Me.GroupBox2.Controls.Add(Me.btn_Del_Pic)
        Me.GroupBox2.Controls.Add(Me.ComboBox1)
        Me.GroupBox2.Controls.Add(Me.ComboBox3)
        Me.GroupBox2.Controls.Add(Me.btn_Selec_Pic)
        Me.GroupBox2.Location = New System.Drawing.Point(18, 26)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox2.Size = New System.Drawing.Size(612, 178)
        Me.GroupBox2.TabIndex = 48
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "รูปภาพบ้าน"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(494, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 14)
        Me.Label2.TabIndex = 166
        Me.Label2.Text = "x"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(392, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 16)
        Me.Label1.TabIndex = 165
        Me.Label1.Text = "ขนาด"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Location = New System.Drawing.Point(128, 20)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(215, 149)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 164
        Me.PictureBox1.TabStop = False
        '
        'btn_Sen_Pic
        '
        Me.btn_Sen_Pic.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Sen_Pic.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btn_Sen_Pic.Appearance.Options.UseFont = True
        Me.btn_Sen_Pic.Appearance.Options.UseForeColor = True
        Me.btn_Sen_Pic.ImageOptions.Image = Global.ElvoVio._0._0.My.Resources.Resources.importimage_16x16
        Me.btn_Sen_Pic.Location = New System.Drawing.Point(23, 116)
        Me.btn_Sen_Pic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Sen_Pic.Name = "btn_Sen_Pic"
        Me.btn_Sen_Pic.Size = New System.Drawing.Size(80, 25)
        Me.btn_Sen_Pic.TabIndex = 160
        Me.btn_Sen_Pic.Text = "ส่งรูปออก"
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"250", "300", "350", "400"})
        Me.ComboBox2.Location = New System.Drawing.Point(513, 41)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(52, 22)
        Me.ComboBox2.TabIndex = 163
        Me.ComboBox2.Text = "250"
        '
        'btn_Del_Pic
        '
        Me.btn_Del_Pic.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Del_Pic.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_Del_Pic.Appearance.Options.UseFont = True
        Me.btn_Del_Pic.Appearance.Options.UseForeColor = True
        Me.btn_Del_Pic.ImageOptions.Image = Global.ElvoVio._0._0.My.Resources.Resources.clear_16x161
        Me.btn_Del_Pic.Location = New System.Drawing.Point(23, 79)
        Me.btn_Del_Pic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Del_Pic.Name = "btn_Del_Pic"
        Me.btn_Del_Pic.Size = New System.Drawing.Size(80, 25)
        Me.btn_Del_Pic.TabIndex = 159
        Me.btn_Del_Pic.Text = "ลบออก"
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"250", "300", "350", "400"})
        Me.ComboBox1.Location = New System.Drawing.Point(436, 41)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(52, 22)
        Me.ComboBox1.TabIndex = 162
        Me.ComboBox1.Text = "250"
        '
        'ComboBox3
        '
        Me.ComboBox3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"JPEG", "PNG"})
        Me.ComboBox3.Location = New System.Drawing.Point(436, 72)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(52, 24)
        Me.ComboBox3.TabIndex = 161
        Me.ComboBox3.Text = "JPEG"
        '
        'btn_Selec_Pic
        '
        Me.btn_Selec_Pic.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Selec_Pic.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Selec_Pic.Appearance.Options.UseFont = True
        Me.btn_Selec_Pic.Appearance.Options.UseForeColor = True
        Me.btn_Selec_Pic.ImageOptions.Image = Global.ElvoVio._0._0.My.Resources.Resources.image_16x16
        Me.btn_Selec_Pic.Location = New System.Drawing.Point(23, 43)
        Me.btn_Selec_Pic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Selec_Pic.Name = "btn_Selec_Pic"
        Me.btn_Selec_Pic.Size = New System.Drawing.Size(80, 25)
        Me.btn_Selec_Pic.TabIndex = 158
        Me.btn_Selec_Pic.Text = "เลือกรูป"
        '
        'OpenFileDialog1
        '
        '
        'SaveFileDialog1
        '
        '
        'frm_Home_ad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1194, 430)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "frm_Home_ad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "จัดการข้อมูลอาคารหรือจุดก่อสร้าง"
        CType(Me.Txt_Home_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Lbl_Title As Label
    Friend WithEvents Txt_Home_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Home_Name As TextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Home_Detail As TextBox
    Friend WithEvents Txt_Post_ID As TextBox
    Friend WithEvents Txt_Add7 As TextBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Add6 As TextBox
    Friend WithEvents Txt_Add5 As TextBox
    Friend WithEvents Txt_Add4 As TextBox
    Friend WithEvents Txt_Add3 As TextBox
    Friend WithEvents Txt_Add2 As TextBox
    Friend WithEvents Txt_Add1 As TextBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Private WithEvents Label18 As Label
    Private WithEvents Label17 As Label
    Private WithEvents Label16 As Label
    Private WithEvents Label15 As Label
    Private WithEvents Label13 As Label
    Private WithEvents Label14 As Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Txt_Project_ID As TextBox
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_Search_Project As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Txt_Project_Name As TextBox
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_H_Status As ComboBox
    Friend WithEvents Txt_H_Price_Sale As TextBox
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents btn_Sen_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents btn_Del_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents btn_Selec_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents Txt_Foman_Name As TextBox
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker2_End As DateTimePicker
    Friend WithEvents DateTimePicker1_Start As DateTimePicker
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Amont_Day As TextBox
End Class
