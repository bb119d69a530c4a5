<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_customer_ad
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_customer_ad))
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DateTime_IssueDate = New System.Windows.Forms.DateTimePicker()
        Me.DateTime_Date_Of_Bridth = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Taxid = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Txt_Post_ID = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Txt_Add7 = New System.Windows.Forms.TextBox()
        Me.Btn_SMT_Open = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Txt_Add6 = New System.Windows.Forms.TextBox()
        Me.txt_Name_Last = New System.Windows.Forms.TextBox()
        Me.Txt_Add5 = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Add4 = New System.Windows.Forms.TextBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Add3 = New System.Windows.Forms.TextBox()
        Me.txt_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.txt_Email = New System.Windows.Forms.TextBox()
        Me.Txt_SmartCard_ID = New System.Windows.Forms.TextBox()
        Me.Txt_Add2 = New System.Windows.Forms.TextBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Phone = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Add1 = New System.Windows.Forms.TextBox()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Open_Smart_Card = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Bank_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Book_Number = New System.Windows.Forms.TextBox()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Book_Name = New System.Windows.Forms.TextBox()
        Me.GroupBox2.SuspendLayout()
        CType(Me.txt_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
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
        Me.Lbl_Title.Size = New System.Drawing.Size(694, 25)
        Me.Lbl_Title.TabIndex = 54
        Me.Lbl_Title.Text = "จัดการข้อมูลลูกค้า"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DateTime_IssueDate)
        Me.GroupBox2.Controls.Add(Me.DateTime_Date_Of_Bridth)
        Me.GroupBox2.Controls.Add(Me.LabelControl10)
        Me.GroupBox2.Controls.Add(Me.LabelControl9)
        Me.GroupBox2.Controls.Add(Me.Txt_Taxid)
        Me.GroupBox2.Controls.Add(Me.LabelControl3)
        Me.GroupBox2.Controls.Add(Me.LabelControl1)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Txt_Post_ID)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Txt_Add7)
        Me.GroupBox2.Controls.Add(Me.Btn_SMT_Open)
        Me.GroupBox2.Controls.Add(Me.LabelControl5)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Txt_Add6)
        Me.GroupBox2.Controls.Add(Me.txt_Name_Last)
        Me.GroupBox2.Controls.Add(Me.Txt_Add5)
        Me.GroupBox2.Controls.Add(Me.LabelControl2)
        Me.GroupBox2.Controls.Add(Me.Txt_Add4)
        Me.GroupBox2.Controls.Add(Me.LabelControl6)
        Me.GroupBox2.Controls.Add(Me.Txt_Add3)
        Me.GroupBox2.Controls.Add(Me.txt_ID)
        Me.GroupBox2.Controls.Add(Me.txt_Email)
        Me.GroupBox2.Controls.Add(Me.Txt_SmartCard_ID)
        Me.GroupBox2.Controls.Add(Me.Txt_Add2)
        Me.GroupBox2.Controls.Add(Me.LabelControl7)
        Me.GroupBox2.Controls.Add(Me.txt_Phone)
        Me.GroupBox2.Controls.Add(Me.LabelControl4)
        Me.GroupBox2.Controls.Add(Me.Txt_Add1)
        Me.GroupBox2.Controls.Add(Me.LabelControl8)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 29)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(645, 351)
        Me.GroupBox2.TabIndex = 196
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ข้อมูลทั่วไป"
        '
        'DateTime_IssueDate
        '
        Me.DateTime_IssueDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTime_IssueDate.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTime_IssueDate.Location = New System.Drawing.Point(447, 305)
        Me.DateTime_IssueDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTime_IssueDate.Name = "DateTime_IssueDate"
        Me.DateTime_IssueDate.Size = New System.Drawing.Size(185, 25)
        Me.DateTime_IssueDate.TabIndex = 320
        '
        'DateTime_Date_Of_Bridth
        '
        Me.DateTime_Date_Of_Bridth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTime_Date_Of_Bridth.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTime_Date_Of_Bridth.Location = New System.Drawing.Point(121, 305)
        Me.DateTime_Date_Of_Bridth.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTime_Date_Of_Bridth.Name = "DateTime_Date_Of_Bridth"
        Me.DateTime_Date_Of_Bridth.Size = New System.Drawing.Size(185, 25)
        Me.DateTime_Date_Of_Bridth.TabIndex = 319
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(364, 312)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(78, 16)
        Me.LabelControl10.TabIndex = 208
        Me.LabelControl10.Text = "วันที่ออกบัตร :"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(30, 312)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(79, 16)
        Me.LabelControl9.TabIndex = 207
        Me.LabelControl9.Text = "วันเดือนปีเกิด :"
        '
        'Txt_Taxid
        '
        Me.Txt_Taxid.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Taxid.Location = New System.Drawing.Point(121, 271)
        Me.Txt_Taxid.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Taxid.Name = "Txt_Taxid"
        Me.Txt_Taxid.Size = New System.Drawing.Size(511, 27)
        Me.Txt_Taxid.TabIndex = 206
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(65, 276)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl3.TabIndex = 205
        Me.LabelControl3.Text = "Tax id :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(48, 28)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl1.TabIndex = 160
        Me.LabelControl1.Text = "รหัสลูกค้า :"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label14.Location = New System.Drawing.Point(401, 121)
        Me.Label14.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(33, 16)
        Me.Label14.TabIndex = 189
        Me.Label14.Text = "ซอย"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label13.Location = New System.Drawing.Point(226, 121)
        Me.Label13.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(33, 16)
        Me.Label13.TabIndex = 188
        Me.Label13.Text = "หมู่ที่"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label15.Location = New System.Drawing.Point(68, 151)
        Me.Label15.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(41, 16)
        Me.Label15.TabIndex = 190
        Me.Label15.Text = "ถนน :"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(400, 151)
        Me.Label16.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(42, 16)
        Me.Label16.TabIndex = 191
        Me.Label16.Text = "ตำบล "
        '
        'Txt_Post_ID
        '
        Me.Txt_Post_ID.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Post_ID.Location = New System.Drawing.Point(121, 209)
        Me.Txt_Post_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Post_ID.Name = "Txt_Post_ID"
        Me.Txt_Post_ID.Size = New System.Drawing.Size(511, 27)
        Me.Txt_Post_ID.TabIndex = 199
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(33, 183)
        Me.Label17.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(76, 16)
        Me.Label17.TabIndex = 192
        Me.Label17.Text = "อำเภอ/เขต :"
        '
        'Txt_Add7
        '
        Me.Txt_Add7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Add7.Location = New System.Drawing.Point(450, 177)
        Me.Txt_Add7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Add7.Name = "Txt_Add7"
        Me.Txt_Add7.Size = New System.Drawing.Size(182, 27)
        Me.Txt_Add7.TabIndex = 202
        '
        'Btn_SMT_Open
        '
        Me.Btn_SMT_Open.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_SMT_Open.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_SMT_Open.Appearance.Options.UseFont = True
        Me.Btn_SMT_Open.Appearance.Options.UseForeColor = True
        Me.Btn_SMT_Open.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_SMT_Open.ImageOptions.Image = CType(resources.GetObject("Btn_SMT_Open.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_SMT_Open.Location = New System.Drawing.Point(534, 20)
        Me.Btn_SMT_Open.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_SMT_Open.Name = "Btn_SMT_Open"
        Me.Btn_SMT_Open.Size = New System.Drawing.Size(98, 32)
        Me.Btn_SMT_Open.TabIndex = 177
        Me.Btn_SMT_Open.Text = "Smartcard"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(28, 214)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl5.TabIndex = 198
        Me.LabelControl5.Text = "รหัสไปรษณีย์ :"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(399, 183)
        Me.Label18.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(43, 16)
        Me.Label18.TabIndex = 193
        Me.Label18.Text = "จังหวัด"
        '
        'Txt_Add6
        '
        Me.Txt_Add6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Add6.Location = New System.Drawing.Point(121, 178)
        Me.Txt_Add6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Add6.Name = "Txt_Add6"
        Me.Txt_Add6.Size = New System.Drawing.Size(250, 27)
        Me.Txt_Add6.TabIndex = 201
        '
        'txt_Name_Last
        '
        Me.txt_Name_Last.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_Name_Last.Location = New System.Drawing.Point(121, 85)
        Me.txt_Name_Last.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Name_Last.Name = "txt_Name_Last"
        Me.txt_Name_Last.Size = New System.Drawing.Size(511, 27)
        Me.txt_Name_Last.TabIndex = 162
        '
        'Txt_Add5
        '
        Me.Txt_Add5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Add5.Location = New System.Drawing.Point(450, 145)
        Me.Txt_Add5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Add5.Name = "Txt_Add5"
        Me.Txt_Add5.Size = New System.Drawing.Size(182, 27)
        Me.Txt_Add5.TabIndex = 200
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(33, 90)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl2.TabIndex = 161
        Me.LabelControl2.Text = "ชื่อ-นามสกุล :"
        '
        'Txt_Add4
        '
        Me.Txt_Add4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Add4.Location = New System.Drawing.Point(121, 147)
        Me.Txt_Add4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Add4.Name = "Txt_Add4"
        Me.Txt_Add4.Size = New System.Drawing.Size(250, 27)
        Me.Txt_Add4.TabIndex = 199
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(49, 121)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl6.TabIndex = 163
        Me.LabelControl6.Text = "บ้านเลขที่ :"
        '
        'Txt_Add3
        '
        Me.Txt_Add3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Add3.Location = New System.Drawing.Point(450, 115)
        Me.Txt_Add3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Add3.Name = "Txt_Add3"
        Me.Txt_Add3.Size = New System.Drawing.Size(182, 27)
        Me.Txt_Add3.TabIndex = 198
        '
        'txt_ID
        '
        Me.txt_ID.Location = New System.Drawing.Point(121, 24)
        Me.txt_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_ID.Name = "txt_ID"
        Me.txt_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_ID.Properties.Appearance.Options.UseFont = True
        Me.txt_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_ID.Size = New System.Drawing.Size(396, 26)
        Me.txt_ID.TabIndex = 169
        '
        'txt_Email
        '
        Me.txt_Email.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_Email.Location = New System.Drawing.Point(450, 240)
        Me.txt_Email.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Email.Name = "txt_Email"
        Me.txt_Email.Size = New System.Drawing.Size(182, 27)
        Me.txt_Email.TabIndex = 168
        '
        'Txt_SmartCard_ID
        '
        Me.Txt_SmartCard_ID.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_SmartCard_ID.Location = New System.Drawing.Point(121, 54)
        Me.Txt_SmartCard_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_SmartCard_ID.Name = "Txt_SmartCard_ID"
        Me.Txt_SmartCard_ID.Size = New System.Drawing.Size(511, 27)
        Me.Txt_SmartCard_ID.TabIndex = 195
        '
        'Txt_Add2
        '
        Me.Txt_Add2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Add2.Location = New System.Drawing.Point(267, 116)
        Me.Txt_Add2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Add2.Name = "Txt_Add2"
        Me.Txt_Add2.Size = New System.Drawing.Size(104, 27)
        Me.Txt_Add2.TabIndex = 197
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(53, 245)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl7.TabIndex = 164
        Me.LabelControl7.Text = "เบอร์โทร :"
        '
        'txt_Phone
        '
        Me.txt_Phone.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_Phone.Location = New System.Drawing.Point(121, 240)
        Me.txt_Phone.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Phone.Name = "txt_Phone"
        Me.txt_Phone.Size = New System.Drawing.Size(250, 27)
        Me.txt_Phone.TabIndex = 167
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(8, 59)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl4.TabIndex = 194
        Me.LabelControl4.Text = "เลขบัตรประชาชน :"
        '
        'Txt_Add1
        '
        Me.Txt_Add1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Add1.Location = New System.Drawing.Point(121, 116)
        Me.Txt_Add1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Add1.Name = "Txt_Add1"
        Me.Txt_Add1.Size = New System.Drawing.Size(95, 27)
        Me.Txt_Add1.TabIndex = 196
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(402, 246)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(40, 16)
        Me.LabelControl8.TabIndex = 165
        Me.LabelControl8.Text = "Email :"
        '
        'btn_Save
        '
        Me.btn_Save.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Save.Appearance.Options.UseFont = True
        Me.btn_Save.Appearance.Options.UseForeColor = True
        Me.btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Save.ImageOptions.Image = My.Resources.Resources.customer_32x32
        Me.btn_Save.Location = New System.Drawing.Point(279, 485)
        Me.btn_Save.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(161, 40)
        Me.btn_Save.TabIndex = 197
        Me.btn_Save.Text = "บันทึกข้อมูล"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Open_Smart_Card})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(294, 56)
        '
        'Btn_Open_Smart_Card
        '
        Me.Btn_Open_Smart_Card.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Open_Smart_Card.ForeColor = System.Drawing.Color.Navy
        Me.Btn_Open_Smart_Card.Image = CType(resources.GetObject("Btn_Open_Smart_Card.Image"), System.Drawing.Image)
        Me.Btn_Open_Smart_Card.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Open_Smart_Card.Name = "Btn_Open_Smart_Card"
        Me.Btn_Open_Smart_Card.Size = New System.Drawing.Size(293, 52)
        Me.Btn_Open_Smart_Card.Text = "1. บัตรประจำตัวประชาชน"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LabelControl13)
        Me.GroupBox3.Controls.Add(Me.Txt_Bank_Name)
        Me.GroupBox3.Controls.Add(Me.LabelControl12)
        Me.GroupBox3.Controls.Add(Me.Txt_Book_Number)
        Me.GroupBox3.Controls.Add(Me.LabelControl11)
        Me.GroupBox3.Controls.Add(Me.Txt_Book_Name)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(12, 388)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(645, 89)
        Me.GroupBox3.TabIndex = 198
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "ข้อมูลทางบัญชี"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Location = New System.Drawing.Point(59, 54)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl13.TabIndex = 172
        Me.LabelControl13.Text = "ธนาคาร :"
        '
        'Txt_Bank_Name
        '
        Me.Txt_Bank_Name.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Bank_Name.Location = New System.Drawing.Point(121, 48)
        Me.Txt_Bank_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Bank_Name.Name = "Txt_Bank_Name"
        Me.Txt_Bank_Name.Size = New System.Drawing.Size(511, 27)
        Me.Txt_Bank_Name.TabIndex = 173
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(386, 24)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl12.TabIndex = 170
        Me.LabelControl12.Text = "เลขบัญชี :"
        '
        'Txt_Book_Number
        '
        Me.Txt_Book_Number.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Book_Number.Location = New System.Drawing.Point(450, 18)
        Me.Txt_Book_Number.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Book_Number.Name = "Txt_Book_Number"
        Me.Txt_Book_Number.Size = New System.Drawing.Size(182, 27)
        Me.Txt_Book_Number.TabIndex = 171
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(57, 24)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(52, 16)
        Me.LabelControl11.TabIndex = 168
        Me.LabelControl11.Text = "ชื่อบัญชี :"
        '
        'Txt_Book_Name
        '
        Me.Txt_Book_Name.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Book_Name.Location = New System.Drawing.Point(121, 18)
        Me.Txt_Book_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Book_Name.Name = "Txt_Book_Name"
        Me.Txt_Book_Name.Size = New System.Drawing.Size(250, 27)
        Me.Txt_Book_Name.TabIndex = 169
        '
        'frm_customer_ad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(694, 535)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.btn_Save)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_customer_ad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "จัดการข้อมูลลูกค้า"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.txt_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Lbl_Title As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Private WithEvents Label14 As Label
    Private WithEvents Label13 As Label
    Private WithEvents Label15 As Label
    Private WithEvents Label16 As Label
    Friend WithEvents Txt_Post_ID As TextBox
    Private WithEvents Label17 As Label
    Friend WithEvents Txt_Add7 As TextBox
    Friend WithEvents Btn_SMT_Open As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Private WithEvents Label18 As Label
    Friend WithEvents Txt_Add6 As TextBox
    Friend WithEvents txt_Name_Last As TextBox
    Friend WithEvents Txt_Add5 As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Add4 As TextBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Add3 As TextBox
    Friend WithEvents txt_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txt_Email As TextBox
    Friend WithEvents Txt_SmartCard_ID As TextBox
    Friend WithEvents Txt_Add2 As TextBox
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Phone As TextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Add1 As TextBox
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Btn_Open_Smart_Card As ToolStripMenuItem
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Bank_Name As TextBox
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Book_Number As TextBox
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Book_Name As TextBox
    Friend WithEvents Txt_Taxid As TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTime_IssueDate As DateTimePicker
    Friend WithEvents DateTime_Date_Of_Bridth As DateTimePicker
End Class
