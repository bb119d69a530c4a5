<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Make_an_appointment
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Make_an_appointment))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Btn_Search = New DevExpress.XtraEditors.CheckButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Lbl_Model = New System.Windows.Forms.Label()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.Lbl_Cus_ID = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Cus_Add = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Car_Hit = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton3 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl62 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Car_RegNo = New DevExpress.XtraEditors.ButtonEdit()
        Me.txt_Car_Vin = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl61 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_SA_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl83 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl82 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePic_Make_EN_date = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl81 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Make_Detail = New System.Windows.Forms.ComboBox()
        Me.LabelControl80 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Make_Remark = New System.Windows.Forms.ComboBox()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Delete_Call = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Save_Call = New DevExpress.XtraEditors.CheckButton()
        Me.Txt_Detail_Call = New System.Windows.Forms.TextBox()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.Btn_Delete = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Line_Sen = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader37 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader38 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.SplitterControl2 = New DevExpress.XtraEditors.SplitterControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txt_Car_RegNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Car_Vin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_SA_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Btn_Search)
        Me.PanelControl1.Controls.Add(Me.Label6)
        Me.PanelControl1.Controls.Add(Me.DateTimePicker2)
        Me.PanelControl1.Controls.Add(Me.DateTimePicker1)
        Me.PanelControl1.Controls.Add(Me.Label1)
        Me.PanelControl1.Controls.Add(Me.Lbl_Model)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1373, 38)
        Me.PanelControl1.TabIndex = 0
        '
        'Btn_Search
        '
        Me.Btn_Search.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Search.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Search.Appearance.Options.UseFont = True
        Me.Btn_Search.Appearance.Options.UseForeColor = True
        Me.Btn_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Search.ImageOptions.Image = My.Resources.Resources.zoom_16x16
        Me.Btn_Search.Location = New System.Drawing.Point(671, 7)
        Me.Btn_Search.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(86, 26)
        Me.Btn_Search.TabIndex = 101
        Me.Btn_Search.Text = "ค้นหา"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(427, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 16)
        Me.Label6.TabIndex = 100
        Me.Label6.Text = "ถึงวันที่"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CalendarFont = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker2.CalendarMonthBackground = System.Drawing.Color.White
        Me.DateTimePicker2.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(474, 7)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(181, 25)
        Me.DateTimePicker2.TabIndex = 99
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(240, 7)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(181, 25)
        Me.DateTimePicker1.TabIndex = 98
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(169, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 16)
        Me.Label1.TabIndex = 97
        Me.Label1.Text = "จากวันที่"
        '
        'Lbl_Model
        '
        Me.Lbl_Model.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Model.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Model.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Model.Location = New System.Drawing.Point(6, 4)
        Me.Lbl_Model.Name = "Lbl_Model"
        Me.Lbl_Model.Size = New System.Drawing.Size(191, 28)
        Me.Lbl_Model.TabIndex = 96
        Me.Lbl_Model.Text = "1. รายการนัดหมาย"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl2)
        Me.PanelControl2.Controls.Add(Me.SplitterControl1)
        Me.PanelControl2.Controls.Add(Me.GroupBox1)
        Me.PanelControl2.Controls.Add(Me.PanelControl3)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 324)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1373, 362)
        Me.PanelControl2.TabIndex = 1
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.Lbl_Cus_ID)
        Me.GroupControl2.Controls.Add(Me.Txt_Cus_Add)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.Btn_Car_Hit)
        Me.GroupControl2.Controls.Add(Me.CheckButton3)
        Me.GroupControl2.Controls.Add(Me.CheckButton1)
        Me.GroupControl2.Controls.Add(Me.LabelControl62)
        Me.GroupControl2.Controls.Add(Me.txt_Car_RegNo)
        Me.GroupControl2.Controls.Add(Me.txt_Car_Vin)
        Me.GroupControl2.Controls.Add(Me.LabelControl61)
        Me.GroupControl2.Controls.Add(Me.txt_SA_ID)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.LabelControl83)
        Me.GroupControl2.Controls.Add(Me.LabelControl82)
        Me.GroupControl2.Controls.Add(Me.DateTimePic_Make_EN_date)
        Me.GroupControl2.Controls.Add(Me.LabelControl81)
        Me.GroupControl2.Controls.Add(Me.Combo_Make_Detail)
        Me.GroupControl2.Controls.Add(Me.LabelControl80)
        Me.GroupControl2.Controls.Add(Me.Combo_Make_Remark)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(716, 306)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "จัดการแก้ไขข้อมูลนัดหมาย"
        '
        'Lbl_Cus_ID
        '
        Me.Lbl_Cus_ID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cus_ID.Appearance.Options.UseFont = True
        Me.Lbl_Cus_ID.Location = New System.Drawing.Point(83, 183)
        Me.Lbl_Cus_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Cus_ID.Name = "Lbl_Cus_ID"
        Me.Lbl_Cus_ID.Size = New System.Drawing.Size(63, 16)
        Me.Lbl_Cus_ID.TabIndex = 116
        Me.Lbl_Cus_ID.Text = "Lbl_Cus_ID"
        Me.Lbl_Cus_ID.Visible = False
        '
        'Txt_Cus_Add
        '
        Me.Txt_Cus_Add.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Cus_Add.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Cus_Add.Location = New System.Drawing.Point(152, 147)
        Me.Txt_Cus_Add.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Cus_Add.Multiline = True
        Me.Txt_Cus_Add.Name = "Txt_Cus_Add"
        Me.Txt_Cus_Add.ReadOnly = True
        Me.Txt_Cus_Add.Size = New System.Drawing.Size(529, 57)
        Me.Txt_Cus_Add.TabIndex = 114
        Me.Txt_Cus_Add.Text = "-"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(75, 152)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl1.TabIndex = 113
        Me.LabelControl1.Text = "ข้อมูลลูกค้า :"
        '
        'Btn_Car_Hit
        '
        Me.Btn_Car_Hit.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Car_Hit.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Car_Hit.Appearance.Options.UseFont = True
        Me.Btn_Car_Hit.Appearance.Options.UseForeColor = True
        Me.Btn_Car_Hit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Car_Hit.ImageOptions.Image = My.Resources.Resources.driving_16x16
        Me.Btn_Car_Hit.Location = New System.Drawing.Point(379, 118)
        Me.Btn_Car_Hit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Car_Hit.Name = "Btn_Car_Hit"
        Me.Btn_Car_Hit.Size = New System.Drawing.Size(180, 25)
        Me.Btn_Car_Hit.TabIndex = 112
        Me.Btn_Car_Hit.Text = "ตรวจประวัติการเข้าบริการ"
        '
        'CheckButton3
        '
        Me.CheckButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton3.Appearance.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.CheckButton3.Appearance.Options.UseFont = True
        Me.CheckButton3.Appearance.Options.UseForeColor = True
        Me.CheckButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton3.ImageOptions.Image = CType(resources.GetObject("CheckButton3.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButton3.Location = New System.Drawing.Point(379, 55)
        Me.CheckButton3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton3.Name = "CheckButton3"
        Me.CheckButton3.Size = New System.Drawing.Size(108, 25)
        Me.CheckButton3.TabIndex = 110
        Me.CheckButton3.Text = "Reset"
        '
        'CheckButton1
        '
        Me.CheckButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton1.Appearance.Options.UseFont = True
        Me.CheckButton1.Appearance.Options.UseForeColor = True
        Me.CheckButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton1.ImageOptions.Image = My.Resources.Resources.zoom_16x16
        Me.CheckButton1.Location = New System.Drawing.Point(379, 82)
        Me.CheckButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(108, 25)
        Me.CheckButton1.TabIndex = 108
        Me.CheckButton1.Text = "+ สร้างนัดหมาย"
        '
        'LabelControl62
        '
        Me.LabelControl62.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl62.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl62.Appearance.Options.UseFont = True
        Me.LabelControl62.Appearance.Options.UseForeColor = True
        Me.LabelControl62.Location = New System.Drawing.Point(74, 90)
        Me.LabelControl62.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl62.Name = "LabelControl62"
        Me.LabelControl62.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl62.TabIndex = 107
        Me.LabelControl62.Text = "เลขทะเบียน :"
        '
        'txt_Car_RegNo
        '
        Me.txt_Car_RegNo.EditValue = ""
        Me.txt_Car_RegNo.Location = New System.Drawing.Point(153, 85)
        Me.txt_Car_RegNo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Car_RegNo.Name = "txt_Car_RegNo"
        Me.txt_Car_RegNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_Car_RegNo.Properties.Appearance.Options.UseFont = True
        Me.txt_Car_RegNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_Car_RegNo.Size = New System.Drawing.Size(220, 24)
        Me.txt_Car_RegNo.TabIndex = 106
        Me.txt_Car_RegNo.ToolTip = "ค้นหารข้อมูลรถยนต์"
        '
        'txt_Car_Vin
        '
        Me.txt_Car_Vin.EditValue = ""
        Me.txt_Car_Vin.Location = New System.Drawing.Point(153, 116)
        Me.txt_Car_Vin.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Car_Vin.Name = "txt_Car_Vin"
        Me.txt_Car_Vin.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_Car_Vin.Properties.Appearance.Options.UseFont = True
        Me.txt_Car_Vin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_Car_Vin.Size = New System.Drawing.Size(220, 24)
        Me.txt_Car_Vin.TabIndex = 103
        Me.txt_Car_Vin.ToolTip = "ประวัติการเข้ารับบริการ"
        '
        'LabelControl61
        '
        Me.LabelControl61.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl61.Appearance.Options.UseFont = True
        Me.LabelControl61.Location = New System.Drawing.Point(89, 121)
        Me.LabelControl61.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl61.Name = "LabelControl61"
        Me.LabelControl61.Size = New System.Drawing.Size(57, 16)
        Me.LabelControl61.TabIndex = 102
        Me.LabelControl61.Text = "เลขตัวถัง :"
        '
        'txt_SA_ID
        '
        Me.txt_SA_ID.Enabled = False
        Me.txt_SA_ID.Location = New System.Drawing.Point(153, 54)
        Me.txt_SA_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_SA_ID.Name = "txt_SA_ID"
        Me.txt_SA_ID.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txt_SA_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_SA_ID.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.txt_SA_ID.Properties.Appearance.Options.UseBackColor = True
        Me.txt_SA_ID.Properties.Appearance.Options.UseFont = True
        Me.txt_SA_ID.Properties.Appearance.Options.UseForeColor = True
        Me.txt_SA_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_SA_ID.Size = New System.Drawing.Size(220, 24)
        Me.txt_SA_ID.TabIndex = 101
        Me.txt_SA_ID.ToolTip = "สร้างบิลขายจากใบเสนอราคา"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(92, 59)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(54, 16)
        Me.LabelControl2.TabIndex = 100
        Me.LabelControl2.Text = "เลขที่นัด :"
        '
        'LabelControl83
        '
        Me.LabelControl83.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl83.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl83.Appearance.Options.UseFont = True
        Me.LabelControl83.Appearance.Options.UseForeColor = True
        Me.LabelControl83.Location = New System.Drawing.Point(17, 28)
        Me.LabelControl83.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl83.Name = "LabelControl83"
        Me.LabelControl83.Size = New System.Drawing.Size(263, 18)
        Me.LabelControl83.TabIndex = 98
        Me.LabelControl83.Text = "2. สร้างหรือจัดการแก้ไขข้อมูลนัดหมาย"
        '
        'LabelControl82
        '
        Me.LabelControl82.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl82.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl82.Appearance.Options.UseFont = True
        Me.LabelControl82.Appearance.Options.UseForeColor = True
        Me.LabelControl82.Location = New System.Drawing.Point(64, 214)
        Me.LabelControl82.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl82.Name = "LabelControl82"
        Me.LabelControl82.Size = New System.Drawing.Size(82, 16)
        Me.LabelControl82.TabIndex = 97
        Me.LabelControl82.Text = "วันที่นัด ลูกค้า :"
        '
        'DateTimePic_Make_EN_date
        '
        Me.DateTimePic_Make_EN_date.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePic_Make_EN_date.Location = New System.Drawing.Point(153, 211)
        Me.DateTimePic_Make_EN_date.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateTimePic_Make_EN_date.Name = "DateTimePic_Make_EN_date"
        Me.DateTimePic_Make_EN_date.Size = New System.Drawing.Size(287, 25)
        Me.DateTimePic_Make_EN_date.TabIndex = 96
        '
        'LabelControl81
        '
        Me.LabelControl81.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl81.Appearance.Options.UseFont = True
        Me.LabelControl81.Location = New System.Drawing.Point(107, 247)
        Me.LabelControl81.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl81.Name = "LabelControl81"
        Me.LabelControl81.Size = New System.Drawing.Size(39, 16)
        Me.LabelControl81.TabIndex = 95
        Me.LabelControl81.Text = "หัวข้อ :"
        '
        'Combo_Make_Detail
        '
        Me.Combo_Make_Detail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_Make_Detail.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Make_Detail.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Make_Detail.BackColor = System.Drawing.SystemColors.Window
        Me.Combo_Make_Detail.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combo_Make_Detail.ForeColor = System.Drawing.Color.Black
        Me.Combo_Make_Detail.FormattingEnabled = True
        Me.Combo_Make_Detail.Location = New System.Drawing.Point(153, 275)
        Me.Combo_Make_Detail.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_Make_Detail.Name = "Combo_Make_Detail"
        Me.Combo_Make_Detail.Size = New System.Drawing.Size(529, 25)
        Me.Combo_Make_Detail.TabIndex = 94
        '
        'LabelControl80
        '
        Me.LabelControl80.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl80.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl80.Appearance.Options.UseFont = True
        Me.LabelControl80.Appearance.Options.UseForeColor = True
        Me.LabelControl80.Location = New System.Drawing.Point(34, 276)
        Me.LabelControl80.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl80.Name = "LabelControl80"
        Me.LabelControl80.Size = New System.Drawing.Size(112, 16)
        Me.LabelControl80.TabIndex = 93
        Me.LabelControl80.Text = "รายละเอียดการแจ้ง :"
        '
        'Combo_Make_Remark
        '
        Me.Combo_Make_Remark.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Make_Remark.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Make_Remark.BackColor = System.Drawing.SystemColors.Window
        Me.Combo_Make_Remark.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combo_Make_Remark.ForeColor = System.Drawing.Color.Black
        Me.Combo_Make_Remark.FormattingEnabled = True
        Me.Combo_Make_Remark.Location = New System.Drawing.Point(153, 243)
        Me.Combo_Make_Remark.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_Make_Remark.Name = "Combo_Make_Remark"
        Me.Combo_Make_Remark.Size = New System.Drawing.Size(287, 25)
        Me.Combo_Make_Remark.TabIndex = 92
        Me.Combo_Make_Remark.Text = "ตรวจเช็คตามระยะเวลาการใช้งาน"
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.SplitterControl1.Location = New System.Drawing.Point(718, 2)
        Me.SplitterControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(6, 306)
        Me.SplitterControl1.TabIndex = 119
        Me.SplitterControl1.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ListView2)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBox1.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.GroupBox1.Location = New System.Drawing.Point(724, 2)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(647, 306)
        Me.GroupBox1.TabIndex = 115
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ประวัติข้อมูลการสนทนากับลูกค้า"
        '
        'ListView2
        '
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14})
        Me.ListView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView2.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView2.FullRowSelect = True
        Me.ListView2.GridLines = True
        Me.ListView2.HideSelection = False
        Me.ListView2.Location = New System.Drawing.Point(3, 20)
        Me.ListView2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(641, 239)
        Me.ListView2.TabIndex = 1
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "*"
        Me.ColumnHeader11.Width = 30
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "รหัส"
        Me.ColumnHeader12.Width = 0
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "วันที่สนทนา"
        Me.ColumnHeader13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader13.Width = 140
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "ข้อมูลการสนทนา"
        Me.ColumnHeader14.Width = 900
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LabelControl3)
        Me.Panel1.Controls.Add(Me.Btn_Delete_Call)
        Me.Panel1.Controls.Add(Me.Btn_Save_Call)
        Me.Panel1.Controls.Add(Me.Txt_Detail_Call)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(3, 259)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(641, 43)
        Me.Panel1.TabIndex = 0
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(27, 11)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl3.TabIndex = 117
        Me.LabelControl3.Text = "ข้อมูลสนทนา >"
        '
        'Btn_Delete_Call
        '
        Me.Btn_Delete_Call.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Delete_Call.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Delete_Call.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Btn_Delete_Call.Appearance.Options.UseFont = True
        Me.Btn_Delete_Call.Appearance.Options.UseForeColor = True
        Me.Btn_Delete_Call.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Delete_Call.ImageOptions.Image = CType(resources.GetObject("Btn_Delete_Call.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Delete_Call.Location = New System.Drawing.Point(537, 7)
        Me.Btn_Delete_Call.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Delete_Call.Name = "Btn_Delete_Call"
        Me.Btn_Delete_Call.Size = New System.Drawing.Size(84, 27)
        Me.Btn_Delete_Call.TabIndex = 116
        Me.Btn_Delete_Call.Text = "ลบออก"
        '
        'Btn_Save_Call
        '
        Me.Btn_Save_Call.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Save_Call.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Save_Call.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Save_Call.Appearance.Options.UseFont = True
        Me.Btn_Save_Call.Appearance.Options.UseForeColor = True
        Me.Btn_Save_Call.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Save_Call.ImageOptions.Image = CType(resources.GetObject("Btn_Save_Call.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Save_Call.Location = New System.Drawing.Point(438, 7)
        Me.Btn_Save_Call.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Save_Call.Name = "Btn_Save_Call"
        Me.Btn_Save_Call.Size = New System.Drawing.Size(80, 27)
        Me.Btn_Save_Call.TabIndex = 100
        Me.Btn_Save_Call.Text = "เพิ่ม"
        '
        'Txt_Detail_Call
        '
        Me.Txt_Detail_Call.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Detail_Call.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Detail_Call.Location = New System.Drawing.Point(140, 9)
        Me.Txt_Detail_Call.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Detail_Call.Name = "Txt_Detail_Call"
        Me.Txt_Detail_Call.Size = New System.Drawing.Size(290, 23)
        Me.Txt_Detail_Call.TabIndex = 0
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.Btn_Delete)
        Me.PanelControl3.Controls.Add(Me.Btn_Line_Sen)
        Me.PanelControl3.Controls.Add(Me.Btn_Save)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(2, 308)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1369, 52)
        Me.PanelControl3.TabIndex = 118
        '
        'Btn_Delete
        '
        Me.Btn_Delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Delete.Appearance.Font = New System.Drawing.Font("JasmineUPC", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Delete.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Btn_Delete.Appearance.Options.UseFont = True
        Me.Btn_Delete.Appearance.Options.UseForeColor = True
        Me.Btn_Delete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Delete.ImageOptions.Image = CType(resources.GetObject("Btn_Delete.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Delete.Location = New System.Drawing.Point(874, 6)
        Me.Btn_Delete.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Delete.Name = "Btn_Delete"
        Me.Btn_Delete.Size = New System.Drawing.Size(257, 37)
        Me.Btn_Delete.TabIndex = 111
        Me.Btn_Delete.Text = "ยกเลิก / ลบข้อมูลนัดหมาย"
        '
        'Btn_Line_Sen
        '
        Me.Btn_Line_Sen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Line_Sen.Appearance.Font = New System.Drawing.Font("JasmineUPC", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Line_Sen.Appearance.ForeColor = System.Drawing.Color.Green
        Me.Btn_Line_Sen.Appearance.Options.UseFont = True
        Me.Btn_Line_Sen.Appearance.Options.UseForeColor = True
        Me.Btn_Line_Sen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Line_Sen.Enabled = False
        Me.Btn_Line_Sen.ImageOptions.Image = CType(resources.GetObject("Btn_Line_Sen.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Line_Sen.Location = New System.Drawing.Point(107, 7)
        Me.Btn_Line_Sen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Line_Sen.Name = "Btn_Line_Sen"
        Me.Btn_Line_Sen.Size = New System.Drawing.Size(262, 37)
        Me.Btn_Line_Sen.TabIndex = 117
        Me.Btn_Line_Sen.Text = "ส่งข้อความแจ้งเตือน(ปิดใช้งานก่อน)"
        Me.Btn_Line_Sen.Visible = False
        '
        'Btn_Save
        '
        Me.Btn_Save.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Save.Appearance.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Save.Appearance.Options.UseFont = True
        Me.Btn_Save.Appearance.Options.UseForeColor = True
        Me.Btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Save.ImageOptions.Image = CType(resources.GetObject("Btn_Save.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Save.Location = New System.Drawing.Point(439, 6)
        Me.Btn_Save.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Save.Name = "Btn_Save"
        Me.Btn_Save.Size = New System.Drawing.Size(266, 37)
        Me.Btn_Save.TabIndex = 99
        Me.Btn_Save.Text = "บันทึก / อับเดทข้อมูลนัดหมาย"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.ListView1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 38)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1373, 280)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "ตารางข้อมูลรายการนัดหมายในวันนี้"
        '
        'ListView1
        '
        Me.ListView1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView1.AllowColumnReorder = True
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader37, Me.ColumnHeader38, Me.ColumnHeader3})
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(2, 23)
        Me.ListView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(1369, 255)
        Me.ListView1.TabIndex = 0
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "*"
        Me.ColumnHeader1.Width = 30
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "วันที่นัดหมาย"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 100
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "   รายละเอียดการนัด "
        Me.ColumnHeader4.Width = 200
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "  หมายเหตุการนัด"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader5.Width = 140
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "รหัสลูกค้า"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader6.Width = 100
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "      ชื่อ - ที่อยู่ - เบอร์โทร ลูกค้า "
        Me.ColumnHeader7.Width = 300
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "หมายเลขตัวถัง"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader8.Width = 140
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "หมายเลขเครื่อง"
        Me.ColumnHeader9.Width = 140
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "แบบ หรือ รุ่นรถ"
        Me.ColumnHeader10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader10.Width = 120
        '
        'ColumnHeader37
        '
        Me.ColumnHeader37.Text = "สีตัวรถ"
        Me.ColumnHeader37.Width = 120
        '
        'ColumnHeader38
        '
        Me.ColumnHeader38.Text = "เลขทะเบียนรถ"
        Me.ColumnHeader38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader38.Width = 120
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "เลขที่ใบนัดหมาย"
        Me.ColumnHeader3.Width = 160
        '
        'SplitterControl2
        '
        Me.SplitterControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SplitterControl2.Location = New System.Drawing.Point(0, 318)
        Me.SplitterControl2.Name = "SplitterControl2"
        Me.SplitterControl2.Size = New System.Drawing.Size(1373, 6)
        Me.SplitterControl2.TabIndex = 3
        Me.SplitterControl2.TabStop = False
        '
        'frm_Make_an_appointment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1373, 686)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.SplitterControl2)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frm_Make_an_appointment.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_Make_an_appointment"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "การนัดหมาย"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txt_Car_RegNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Car_Vin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_SA_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader37 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader38 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Lbl_Model As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Btn_Search As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl83 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl82 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePic_Make_EN_date As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelControl81 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Make_Detail As System.Windows.Forms.ComboBox
    Friend WithEvents LabelControl80 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Make_Remark As System.Windows.Forms.ComboBox
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents txt_Car_Vin As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl61 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_SA_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl62 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Car_RegNo As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents CheckButton1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton3 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Btn_Delete As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Btn_Car_Hit As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Cus_Add As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Btn_Save_Call As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Txt_Detail_Call As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_Delete_Call As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Lbl_Cus_ID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_Line_Sen As DevExpress.XtraEditors.CheckButton
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents SplitterControl2 As DevExpress.XtraEditors.SplitterControl
End Class
