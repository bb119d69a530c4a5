<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_User_Account_Ad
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_User_Account_Ad))
        Me.txt_Username = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Remark = New System.Windows.Forms.TextBox()
        Me.txt_Last_name = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_first_name = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Status = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txt_password = New System.Windows.Forms.TextBox()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.DataGridView_permission = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_save_permission = New DevExpress.XtraEditors.CheckButton()
        Me.PanelControl11 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_catgory_permission = New System.Windows.Forms.ComboBox()
        Me.SearchControl1 = New DevExpress.XtraEditors.SearchControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_edit_Name_permission = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_check_colorBlack = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_check_colorRed = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_check_All = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.DataGridView_permission, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl11.SuspendLayout()
        CType(Me.SearchControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt_Username
        '
        Me.txt_Username.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_Username.ForeColor = System.Drawing.Color.Red
        Me.txt_Username.Location = New System.Drawing.Point(93, 32)
        Me.txt_Username.Name = "txt_Username"
        Me.txt_Username.Size = New System.Drawing.Size(240, 27)
        Me.txt_Username.TabIndex = 1
        Me.txt_Username.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(20, 38)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Username :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(23, 69)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "Password :"
        '
        'txt_Remark
        '
        Me.txt_Remark.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_Remark.Location = New System.Drawing.Point(92, 87)
        Me.txt_Remark.Name = "txt_Remark"
        Me.txt_Remark.Size = New System.Drawing.Size(242, 27)
        Me.txt_Remark.TabIndex = 5
        Me.txt_Remark.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Last_name
        '
        Me.txt_Last_name.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_Last_name.Location = New System.Drawing.Point(92, 54)
        Me.txt_Last_name.Name = "txt_Last_name"
        Me.txt_Last_name.Size = New System.Drawing.Size(242, 27)
        Me.txt_Last_name.TabIndex = 4
        Me.txt_Last_name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(19, 28)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl3.TabIndex = 3
        Me.LabelControl3.Text = "ชื่อผู้ใช้งาน :"
        '
        'txt_first_name
        '
        Me.txt_first_name.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_first_name.Location = New System.Drawing.Point(92, 22)
        Me.txt_first_name.Name = "txt_first_name"
        Me.txt_first_name.Size = New System.Drawing.Size(242, 27)
        Me.txt_first_name.TabIndex = 3
        Me.txt_first_name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(32, 59)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl4.TabIndex = 4
        Me.LabelControl4.Text = "นามสกุล :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(28, 93)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl5.TabIndex = 5
        Me.LabelControl5.Text = "หมายเหตุ :"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.GroupBox2)
        Me.GroupControl1.Controls.Add(Me.GroupBox1)
        Me.GroupControl1.Location = New System.Drawing.Point(10, 8)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(370, 347)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "ข้อมูลผู้ใช้งาน"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LabelControl7)
        Me.GroupBox2.Controls.Add(Me.Txt_Status)
        Me.GroupBox2.Controls.Add(Me.LabelControl5)
        Me.GroupBox2.Controls.Add(Me.LabelControl4)
        Me.GroupBox2.Controls.Add(Me.txt_Remark)
        Me.GroupBox2.Controls.Add(Me.txt_first_name)
        Me.GroupBox2.Controls.Add(Me.txt_Last_name)
        Me.GroupBox2.Controls.Add(Me.LabelControl3)
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(5, 135)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox2.Size = New System.Drawing.Size(349, 197)
        Me.GroupBox2.TabIndex = 13
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ชื่อผู้ใช้งาน"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(42, 125)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(45, 16)
        Me.LabelControl7.TabIndex = 213
        Me.LabelControl7.Text = "สถานะ :"
        '
        'Txt_Status
        '
        Me.Txt_Status.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Status.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Status.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Status.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Txt_Status.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Status.ForeColor = System.Drawing.Color.Black
        Me.Txt_Status.FormattingEnabled = True
        Me.Txt_Status.Items.AddRange(New Object() {"ทำงาน", "หยุดใช้งาน"})
        Me.Txt_Status.Location = New System.Drawing.Point(92, 119)
        Me.Txt_Status.Name = "Txt_Status"
        Me.Txt_Status.Size = New System.Drawing.Size(241, 27)
        Me.Txt_Status.TabIndex = 212
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txt_password)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.txt_Username)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(5, 25)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(349, 106)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Username  Password"
        '
        'txt_password
        '
        Me.txt_password.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_password.ForeColor = System.Drawing.Color.Red
        Me.txt_password.Location = New System.Drawing.Point(93, 63)
        Me.txt_password.Name = "txt_password"
        Me.txt_password.Size = New System.Drawing.Size(240, 27)
        Me.txt_password.TabIndex = 2
        Me.txt_password.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.DataGridView_permission)
        Me.GroupControl2.Controls.Add(Me.PanelControl2)
        Me.GroupControl2.Controls.Add(Me.PanelControl11)
        Me.GroupControl2.Location = New System.Drawing.Point(386, 8)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(584, 600)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "กำหนดสิทธิ์ผู้ใช้งาน"
        '
        'DataGridView_permission
        '
        Me.DataGridView_permission.AllowUserToAddRows = False
        Me.DataGridView_permission.AllowUserToDeleteRows = False
        Me.DataGridView_permission.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightYellow
        Me.DataGridView_permission.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView_permission.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView_permission.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_permission.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView_permission.ColumnHeadersHeight = 30
        Me.DataGridView_permission.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn9, Me.DataGridViewCheckBoxColumn4})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_permission.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView_permission.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_permission.EnableHeadersVisualStyles = False
        Me.DataGridView_permission.Location = New System.Drawing.Point(2, 59)
        Me.DataGridView_permission.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.DataGridView_permission.Name = "DataGridView_permission"
        Me.DataGridView_permission.RowHeadersVisible = False
        Me.DataGridView_permission.RowHeadersWidth = 30
        Me.DataGridView_permission.RowTemplate.Height = 24
        Me.DataGridView_permission.Size = New System.Drawing.Size(580, 497)
        Me.DataGridView_permission.TabIndex = 122
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn8.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn8.HeaderText = "ลำดับ"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn6.HeaderText = "รหัสสิทธิ์"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn9.FillWeight = 200.0!
        Me.DataGridViewTextBoxColumn9.HeaderText = "ชื่อสิทธิ์การใช้งาน"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.FillWeight = 50.0!
        Me.DataGridViewCheckBoxColumn4.HeaderText = "เปิด/ปิด"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.LabelControl26)
        Me.PanelControl2.Controls.Add(Me.Btn_save_permission)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(2, 556)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(580, 42)
        Me.PanelControl2.TabIndex = 121
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Appearance.Options.UseForeColor = True
        Me.LabelControl26.Location = New System.Drawing.Point(13, 12)
        Me.LabelControl26.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(266, 16)
        Me.LabelControl26.TabIndex = 278
        Me.LabelControl26.Text = "ยูเชอร์ทั่วไป..ไม่ควรเปิดให้ใช้เมนูที่มีข้อความสีแดง"
        '
        'Btn_save_permission
        '
        Me.Btn_save_permission.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_save_permission.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_save_permission.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_save_permission.Appearance.Options.UseFont = True
        Me.Btn_save_permission.Appearance.Options.UseForeColor = True
        Me.Btn_save_permission.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_save_permission.ImageOptions.Image = My.Resources.Resources.apply_16x16
        Me.Btn_save_permission.Location = New System.Drawing.Point(465, 5)
        Me.Btn_save_permission.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.Btn_save_permission.Name = "Btn_save_permission"
        Me.Btn_save_permission.Size = New System.Drawing.Size(98, 30)
        Me.Btn_save_permission.TabIndex = 277
        Me.Btn_save_permission.Text = " บันทึกค่า"
        '
        'PanelControl11
        '
        Me.PanelControl11.Controls.Add(Me.LabelControl25)
        Me.PanelControl11.Controls.Add(Me.Combo_catgory_permission)
        Me.PanelControl11.Controls.Add(Me.SearchControl1)
        Me.PanelControl11.Controls.Add(Me.LabelControl14)
        Me.PanelControl11.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl11.Location = New System.Drawing.Point(2, 23)
        Me.PanelControl11.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(580, 36)
        Me.PanelControl11.TabIndex = 120
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseForeColor = True
        Me.LabelControl25.Location = New System.Drawing.Point(13, 10)
        Me.LabelControl25.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(82, 16)
        Me.LabelControl25.TabIndex = 318
        Me.LabelControl25.Text = "หมวดหมู่/ฝ่าย :"
        '
        'Combo_catgory_permission
        '
        Me.Combo_catgory_permission.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_catgory_permission.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_catgory_permission.BackColor = System.Drawing.Color.White
        Me.Combo_catgory_permission.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_catgory_permission.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_catgory_permission.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_catgory_permission.FormattingEnabled = True
        Me.Combo_catgory_permission.Location = New System.Drawing.Point(118, 5)
        Me.Combo_catgory_permission.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.Combo_catgory_permission.Name = "Combo_catgory_permission"
        Me.Combo_catgory_permission.Size = New System.Drawing.Size(221, 26)
        Me.Combo_catgory_permission.TabIndex = 317
        '
        'SearchControl1
        '
        Me.SearchControl1.Location = New System.Drawing.Point(380, 7)
        Me.SearchControl1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.SearchControl1.Name = "SearchControl1"
        Me.SearchControl1.Properties.Appearance.BackColor = System.Drawing.SystemColors.Info
        Me.SearchControl1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchControl1.Properties.Appearance.Options.UseBackColor = True
        Me.SearchControl1.Properties.Appearance.Options.UseFont = True
        Me.SearchControl1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Repository.ClearButton(), New DevExpress.XtraEditors.Repository.SearchButton()})
        Me.SearchControl1.Size = New System.Drawing.Size(183, 24)
        Me.SearchControl1.TabIndex = 0
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseForeColor = True
        Me.LabelControl14.Location = New System.Drawing.Point(343, 12)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(30, 16)
        Me.LabelControl14.TabIndex = 266
        Me.LabelControl14.Text = "ค้นหา"
        '
        'btn_Save
        '
        Me.btn_Save.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Save.Appearance.Options.UseFont = True
        Me.btn_Save.Appearance.Options.UseForeColor = True
        Me.btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Save.ImageOptions.Image = CType(resources.GetObject("btn_Save.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Save.Location = New System.Drawing.Point(120, 365)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(169, 41)
        Me.btn_Save.TabIndex = 6
        Me.btn_Save.Text = "บันทึกข้อมูล"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btn_Save)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(984, 617)
        Me.PanelControl1.TabIndex = 1
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_edit_Name_permission, Me.btn_check_colorBlack, Me.btn_check_colorRed, Me.btn_check_All})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(243, 114)
        '
        'btn_edit_Name_permission
        '
        Me.btn_edit_Name_permission.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_edit_Name_permission.ForeColor = System.Drawing.Color.Red
        Me.btn_edit_Name_permission.Image = My.Resources.Resources.refresh_16x16
        Me.btn_edit_Name_permission.Name = "btn_edit_Name_permission"
        Me.btn_edit_Name_permission.Size = New System.Drawing.Size(242, 22)
        Me.btn_edit_Name_permission.Text = "1. จัดการสิทธิ์การใช้งาน"
        '
        'btn_check_colorBlack
        '
        Me.btn_check_colorBlack.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_check_colorBlack.ForeColor = System.Drawing.Color.Black
        Me.btn_check_colorBlack.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_check_colorBlack.Name = "btn_check_colorBlack"
        Me.btn_check_colorBlack.Size = New System.Drawing.Size(242, 22)
        Me.btn_check_colorBlack.Text = "2. เลือกรายการ(ข้อความสีดำ)"
        '
        'btn_check_colorRed
        '
        Me.btn_check_colorRed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_check_colorRed.ForeColor = System.Drawing.Color.Red
        Me.btn_check_colorRed.Name = "btn_check_colorRed"
        Me.btn_check_colorRed.Size = New System.Drawing.Size(242, 22)
        Me.btn_check_colorRed.Text = "3. เลือกรายการ(ข้อความสีแดง)"
        '
        'btn_check_All
        '
        Me.btn_check_All.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_check_All.ForeColor = System.Drawing.Color.Red
        Me.btn_check_All.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_check_All.Name = "btn_check_All"
        Me.btn_check_All.Size = New System.Drawing.Size(242, 22)
        Me.btn_check_All.Text = "4. เลือกรายการทั้งหมด"
        '
        'frm_User_Account_Ad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 617)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frm_User_Account_Ad.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "frm_User_Account_Ad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "จัดการรายชื่อผู้ใช้งาน"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.DataGridView_permission, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl11.ResumeLayout(False)
        Me.PanelControl11.PerformLayout()
        CType(Me.SearchControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txt_Username As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Remark As System.Windows.Forms.TextBox
    Friend WithEvents txt_Last_name As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_first_name As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txt_password As System.Windows.Forms.TextBox
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Status As ComboBox
    Friend WithEvents PanelControl11 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_catgory_permission As ComboBox
    Friend WithEvents SearchControl1 As DevExpress.XtraEditors.SearchControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_save_permission As DevExpress.XtraEditors.CheckButton
    Friend WithEvents DataGridView_permission As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn4 As DataGridViewCheckBoxColumn
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents btn_edit_Name_permission As ToolStripMenuItem
    Friend WithEvents btn_check_colorBlack As ToolStripMenuItem
    Friend WithEvents btn_check_colorRed As ToolStripMenuItem
    Friend WithEvents btn_check_All As ToolStripMenuItem
End Class
