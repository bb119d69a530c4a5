<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Bil_infrom_ad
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Txt_PJ_ID = New System.Windows.Forms.TextBox()
        Me.Txt_Home_Name = New System.Windows.Forms.TextBox()
        Me.Txt_Home_add = New System.Windows.Forms.TextBox()
        Me.Txt_Home_ID = New System.Windows.Forms.TextBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Project_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Cus_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Cus_add = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Cus_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Bil_IF_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.CheckEdit_Line_Post = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_EM_Name_SV = New System.Windows.Forms.TextBox()
        Me.txt_User_SV = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_User_EM = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_EM_Name = New System.Windows.Forms.ComboBox()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Remark = New System.Windows.Forms.TextBox()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Txt_Cus_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_Bil_IF_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.CheckEdit_Line_Post.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_User_SV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Lbl_Title.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(995, 25)
        Me.Lbl_Title.TabIndex = 56
        Me.Lbl_Title.Text = "ใบรับแจ้งซ่อม"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Txt_PJ_ID)
        Me.GroupBox1.Controls.Add(Me.Txt_Home_Name)
        Me.GroupBox1.Controls.Add(Me.Txt_Home_add)
        Me.GroupBox1.Controls.Add(Me.Txt_Home_ID)
        Me.GroupBox1.Controls.Add(Me.LabelControl9)
        Me.GroupBox1.Controls.Add(Me.LabelControl7)
        Me.GroupBox1.Controls.Add(Me.Txt_Project_Name)
        Me.GroupBox1.Controls.Add(Me.LabelControl5)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(20, 5)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox1.Size = New System.Drawing.Size(962, 120)
        Me.GroupBox1.TabIndex = 58
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "1. ข้อมูลตัวบ้าน"
        '
        'Txt_PJ_ID
        '
        Me.Txt_PJ_ID.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_PJ_ID.Enabled = False
        Me.Txt_PJ_ID.Location = New System.Drawing.Point(129, 25)
        Me.Txt_PJ_ID.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_PJ_ID.Name = "Txt_PJ_ID"
        Me.Txt_PJ_ID.ReadOnly = True
        Me.Txt_PJ_ID.Size = New System.Drawing.Size(214, 26)
        Me.Txt_PJ_ID.TabIndex = 304
        '
        'Txt_Home_Name
        '
        Me.Txt_Home_Name.BackColor = System.Drawing.Color.White
        Me.Txt_Home_Name.Location = New System.Drawing.Point(350, 56)
        Me.Txt_Home_Name.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Home_Name.Name = "Txt_Home_Name"
        Me.Txt_Home_Name.ReadOnly = True
        Me.Txt_Home_Name.Size = New System.Drawing.Size(586, 26)
        Me.Txt_Home_Name.TabIndex = 303
        '
        'Txt_Home_add
        '
        Me.Txt_Home_add.BackColor = System.Drawing.Color.White
        Me.Txt_Home_add.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Home_add.Location = New System.Drawing.Point(129, 87)
        Me.Txt_Home_add.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Home_add.Name = "Txt_Home_add"
        Me.Txt_Home_add.ReadOnly = True
        Me.Txt_Home_add.Size = New System.Drawing.Size(808, 26)
        Me.Txt_Home_add.TabIndex = 295
        '
        'Txt_Home_ID
        '
        Me.Txt_Home_ID.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_Home_ID.Enabled = False
        Me.Txt_Home_ID.Location = New System.Drawing.Point(129, 56)
        Me.Txt_Home_ID.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Home_ID.Name = "Txt_Home_ID"
        Me.Txt_Home_ID.ReadOnly = True
        Me.Txt_Home_ID.Size = New System.Drawing.Size(214, 26)
        Me.Txt_Home_ID.TabIndex = 294
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.LineVisible = True
        Me.LabelControl9.Location = New System.Drawing.Point(42, 61)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(73, 16)
        Me.LabelControl9.TabIndex = 293
        Me.LabelControl9.Text = "เลขรหัสบ้าน :"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.LineVisible = True
        Me.LabelControl7.Location = New System.Drawing.Point(67, 92)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(48, 16)
        Me.LabelControl7.TabIndex = 292
        Me.LabelControl7.Text = "ตั้งอยู่ที่ :"
        '
        'Txt_Project_Name
        '
        Me.Txt_Project_Name.BackColor = System.Drawing.Color.White
        Me.Txt_Project_Name.Location = New System.Drawing.Point(350, 25)
        Me.Txt_Project_Name.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Project_Name.Name = "Txt_Project_Name"
        Me.Txt_Project_Name.ReadOnly = True
        Me.Txt_Project_Name.Size = New System.Drawing.Size(586, 26)
        Me.Txt_Project_Name.TabIndex = 289
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.LineVisible = True
        Me.LabelControl5.Location = New System.Drawing.Point(44, 30)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl5.TabIndex = 288
        Me.LabelControl5.Text = "ชื่อโครงการ :"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox2.Controls.Add(Me.LabelControl10)
        Me.GroupBox2.Controls.Add(Me.Txt_Cus_Name)
        Me.GroupBox2.Controls.Add(Me.LabelControl2)
        Me.GroupBox2.Controls.Add(Me.Txt_Cus_add)
        Me.GroupBox2.Controls.Add(Me.LabelControl4)
        Me.GroupBox2.Controls.Add(Me.Txt_Cus_ID)
        Me.GroupBox2.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox2.Controls.Add(Me.LabelControl8)
        Me.GroupBox2.Controls.Add(Me.LabelControl1)
        Me.GroupBox2.Controls.Add(Me.Txt_Bil_IF_ID)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(20, 131)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox2.Size = New System.Drawing.Size(962, 113)
        Me.GroupBox2.TabIndex = 59
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "2. ข้อมูลบิลเอกสาร"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(741, 18)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(195, 25)
        Me.DateTimePicker2.TabIndex = 287
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Location = New System.Drawing.Point(656, 22)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl10.TabIndex = 286
        Me.LabelControl10.Text = "วันนัดซ่อม :"
        '
        'Txt_Cus_Name
        '
        Me.Txt_Cus_Name.BackColor = System.Drawing.Color.White
        Me.Txt_Cus_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Cus_Name.Location = New System.Drawing.Point(369, 47)
        Me.Txt_Cus_Name.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Cus_Name.Multiline = True
        Me.Txt_Cus_Name.Name = "Txt_Cus_Name"
        Me.Txt_Cus_Name.ReadOnly = True
        Me.Txt_Cus_Name.Size = New System.Drawing.Size(569, 25)
        Me.Txt_Cus_Name.TabIndex = 285
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(81, 81)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(34, 16)
        Me.LabelControl2.TabIndex = 284
        Me.LabelControl2.Text = "ที่อยู่ :"
        '
        'Txt_Cus_add
        '
        Me.Txt_Cus_add.BackColor = System.Drawing.Color.White
        Me.Txt_Cus_add.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Cus_add.Location = New System.Drawing.Point(129, 76)
        Me.Txt_Cus_add.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Cus_add.Name = "Txt_Cus_add"
        Me.Txt_Cus_add.ReadOnly = True
        Me.Txt_Cus_add.Size = New System.Drawing.Size(808, 26)
        Me.Txt_Cus_add.TabIndex = 283
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(45, 53)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(70, 16)
        Me.LabelControl4.TabIndex = 281
        Me.LabelControl4.Text = "เจ้าของบ้าน :"
        '
        'Txt_Cus_ID
        '
        Me.Txt_Cus_ID.EditValue = ""
        Me.Txt_Cus_ID.Location = New System.Drawing.Point(129, 48)
        Me.Txt_Cus_ID.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Cus_ID.Name = "Txt_Cus_ID"
        Me.Txt_Cus_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Cus_ID.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Cus_ID.Properties.Appearance.Options.UseFont = True
        Me.Txt_Cus_ID.Properties.Appearance.Options.UseForeColor = True
        Me.Txt_Cus_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_Cus_ID.Size = New System.Drawing.Size(232, 24)
        Me.Txt_Cus_ID.TabIndex = 282
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(453, 18)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(194, 25)
        Me.DateTimePicker1.TabIndex = 280
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Location = New System.Drawing.Point(370, 22)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl8.TabIndex = 279
        Me.LabelControl8.Text = "วันที่รับแจ้ง :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(37, 22)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(78, 16)
        Me.LabelControl1.TabIndex = 276
        Me.LabelControl1.Text = "เลขที่เอกสาร :"
        '
        'Txt_Bil_IF_ID
        '
        Me.Txt_Bil_IF_ID.EditValue = ""
        Me.Txt_Bil_IF_ID.Location = New System.Drawing.Point(129, 19)
        Me.Txt_Bil_IF_ID.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Bil_IF_ID.Name = "Txt_Bil_IF_ID"
        Me.Txt_Bil_IF_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Bil_IF_ID.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Bil_IF_ID.Properties.Appearance.Options.UseFont = True
        Me.Txt_Bil_IF_ID.Properties.Appearance.Options.UseForeColor = True
        Me.Txt_Bil_IF_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_Bil_IF_ID.Size = New System.Drawing.Size(232, 24)
        Me.Txt_Bil_IF_ID.TabIndex = 277
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupBox1)
        Me.PanelControl1.Controls.Add(Me.GroupBox2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 25)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(995, 260)
        Me.PanelControl1.TabIndex = 60
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.CheckEdit_Line_Post)
        Me.PanelControl2.Controls.Add(Me.LabelControl6)
        Me.PanelControl2.Controls.Add(Me.Txt_EM_Name_SV)
        Me.PanelControl2.Controls.Add(Me.txt_User_SV)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Controls.Add(Me.Lbl_User_EM)
        Me.PanelControl2.Controls.Add(Me.Combo_EM_Name)
        Me.PanelControl2.Controls.Add(Me.LabelControl18)
        Me.PanelControl2.Controls.Add(Me.txt_Remark)
        Me.PanelControl2.Controls.Add(Me.LabelControl11)
        Me.PanelControl2.Controls.Add(Me.btn_Save)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 536)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(995, 100)
        Me.PanelControl2.TabIndex = 61
        '
        'CheckEdit_Line_Post
        '
        Me.CheckEdit_Line_Post.Location = New System.Drawing.Point(51, 75)
        Me.CheckEdit_Line_Post.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckEdit_Line_Post.Name = "CheckEdit_Line_Post"
        Me.CheckEdit_Line_Post.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit_Line_Post.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckEdit_Line_Post.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit_Line_Post.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit_Line_Post.Properties.Caption = " ส่งไลน์แจ้งฝ่ายบริการ(ยกเลิกใช้ในขั้นตอนนี้)"
        Me.CheckEdit_Line_Post.Size = New System.Drawing.Size(359, 20)
        Me.CheckEdit_Line_Post.TabIndex = 316
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(458, 40)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl6.TabIndex = 315
        Me.LabelControl6.Text = "ชื่อฝ่ายบริการ :"
        '
        'Txt_EM_Name_SV
        '
        Me.Txt_EM_Name_SV.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Txt_EM_Name_SV.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_EM_Name_SV.Location = New System.Drawing.Point(564, 37)
        Me.Txt_EM_Name_SV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_EM_Name_SV.Multiline = True
        Me.Txt_EM_Name_SV.Name = "Txt_EM_Name_SV"
        Me.Txt_EM_Name_SV.ReadOnly = True
        Me.Txt_EM_Name_SV.Size = New System.Drawing.Size(200, 25)
        Me.Txt_EM_Name_SV.TabIndex = 314
        '
        'txt_User_SV
        '
        Me.txt_User_SV.EditValue = ""
        Me.txt_User_SV.Location = New System.Drawing.Point(564, 8)
        Me.txt_User_SV.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txt_User_SV.Name = "txt_User_SV"
        Me.txt_User_SV.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_User_SV.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_User_SV.Properties.Appearance.Options.UseFont = True
        Me.txt_User_SV.Properties.Appearance.Options.UseForeColor = True
        Me.txt_User_SV.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_User_SV.Size = New System.Drawing.Size(201, 24)
        Me.txt_User_SV.TabIndex = 313
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(446, 11)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(92, 16)
        Me.LabelControl3.TabIndex = 312
        Me.LabelControl3.Text = "พนง.ฝ่ายบริการ :"
        '
        'Lbl_User_EM
        '
        Me.Lbl_User_EM.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_User_EM.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.Lbl_User_EM.Appearance.Options.UseFont = True
        Me.Lbl_User_EM.Appearance.Options.UseForeColor = True
        Me.Lbl_User_EM.Location = New System.Drawing.Point(149, 64)
        Me.Lbl_User_EM.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Lbl_User_EM.Name = "Lbl_User_EM"
        Me.Lbl_User_EM.Size = New System.Drawing.Size(5, 16)
        Me.Lbl_User_EM.TabIndex = 311
        Me.Lbl_User_EM.Text = "-"
        '
        'Combo_EM_Name
        '
        Me.Combo_EM_Name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_EM_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_EM_Name.FormattingEnabled = True
        Me.Combo_EM_Name.Location = New System.Drawing.Point(149, 35)
        Me.Combo_EM_Name.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Combo_EM_Name.Name = "Combo_EM_Name"
        Me.Combo_EM_Name.Size = New System.Drawing.Size(261, 26)
        Me.Combo_EM_Name.TabIndex = 310
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseForeColor = True
        Me.LabelControl18.Location = New System.Drawing.Point(50, 40)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl18.TabIndex = 309
        Me.LabelControl18.Text = "พนง.รับแจ้ง :"
        '
        'txt_Remark
        '
        Me.txt_Remark.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Remark.Location = New System.Drawing.Point(149, 6)
        Me.txt_Remark.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txt_Remark.Name = "txt_Remark"
        Me.txt_Remark.Size = New System.Drawing.Size(261, 26)
        Me.txt_Remark.TabIndex = 308
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.LineVisible = True
        Me.LabelControl11.Location = New System.Drawing.Point(64, 9)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl11.TabIndex = 307
        Me.LabelControl11.Text = "หมายเหตุ :"
        '
        'btn_Save
        '
        Me.btn_Save.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Save.Appearance.Options.UseFont = True
        Me.btn_Save.Appearance.Options.UseForeColor = True
        Me.btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Save.ImageOptions.Image = My.Resources.Resources.parameters2_32x32
        Me.btn_Save.Location = New System.Drawing.Point(808, 6)
        Me.btn_Save.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(174, 49)
        Me.btn_Save.TabIndex = 276
        Me.btn_Save.Text = "บันทึกข้อมูล"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Critical
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.CaptionImageOptions.Image = My.Resources.Resources.knowledgebasearticle_16x16
        Me.GroupControl3.Controls.Add(Me.DataGridView1)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 285)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(995, 251)
        Me.GroupControl3.TabIndex = 281
        Me.GroupControl3.Text = "ข้อมูลการแจ้งปัญหา"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightYellow
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeight = 25
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(2, 23)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(2)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 30
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(991, 226)
        Me.DataGridView1.TabIndex = 115
        '
        'Column1
        '
        Me.Column1.FillWeight = 20.0!
        Me.Column1.HeaderText = "เพิ่ม"
        Me.Column1.Name = "Column1"
        Me.Column1.Text = "+"
        Me.Column1.UseColumnTextForButtonValue = True
        '
        'Column2
        '
        Me.Column2.FillWeight = 20.0!
        Me.Column2.HeaderText = "ลบ"
        Me.Column2.Name = "Column2"
        Me.Column2.Text = "-"
        Me.Column2.UseColumnTextForButtonValue = True
        '
        'Column3
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column3.FillWeight = 20.0!
        Me.Column3.HeaderText = "ลำดับ"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column4
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column4.FillWeight = 200.0!
        Me.Column4.HeaderText = "รายการรับแจ้ง"
        Me.Column4.Name = "Column4"
        Me.Column4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'frm_Bil_infrom_ad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(995, 636)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Name = "frm_Bil_infrom_ad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ใบรับแจ้งซ่อม"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Txt_Cus_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_Bil_IF_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.CheckEdit_Line_Post.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_User_SV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Txt_Home_add As TextBox
    Friend WithEvents Txt_Home_ID As TextBox
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Project_Name As TextBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Home_Name As TextBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Txt_Cus_Name As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Cus_add As TextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Cus_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Bil_IF_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Txt_PJ_ID As TextBox
    Friend WithEvents Lbl_User_EM As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_EM_Name As ComboBox
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Remark As TextBox
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_User_SV As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_EM_Name_SV As TextBox
    Friend WithEvents CheckEdit_Line_Post As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Column1 As DataGridViewButtonColumn
    Friend WithEvents Column2 As DataGridViewButtonColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
End Class
