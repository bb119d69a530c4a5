<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Sen_to_Monney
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Sen_to_Monney))
        Me.Txt_Bills = New DevExpress.XtraEditors.ButtonEdit()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Txt_Money = New System.Windows.Forms.TextBox()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Monney2 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Book_S2 = New System.Windows.Forms.TextBox()
        Me.Txt_Book_ID2 = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Pay2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_RCV2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.Comb_Book_Name2 = New System.Windows.Forms.ComboBox()
        Me.Combo_Remark = New System.Windows.Forms.ComboBox()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Lbl_Book_s = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Book_S1 = New System.Windows.Forms.TextBox()
        Me.Txt_Book_ID1 = New System.Windows.Forms.TextBox()
        Me.Lbl_Book_ID = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Monney = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Pay = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_RCV = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Comb_Book_Name1 = New System.Windows.Forms.ComboBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Con_firm = New DevExpress.XtraEditors.CheckButton()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.Txt_Bills.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Txt_Bills
        '
        Me.Txt_Bills.Enabled = False
        Me.Txt_Bills.Location = New System.Drawing.Point(22, 295)
        Me.Txt_Bills.Name = "Txt_Bills"
        Me.Txt_Bills.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Txt_Bills.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Bills.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Txt_Bills.Properties.Appearance.Options.UseBackColor = True
        Me.Txt_Bills.Properties.Appearance.Options.UseFont = True
        Me.Txt_Bills.Properties.Appearance.Options.UseForeColor = True
        Me.Txt_Bills.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_Bills.Size = New System.Drawing.Size(124, 24)
        Me.Txt_Bills.TabIndex = 96
        Me.Txt_Bills.ToolTip = "สร้างบิลขายจากใบเสนอราคา"
        Me.Txt_Bills.Visible = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(22, 266)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(124, 23)
        Me.DateTimePicker1.TabIndex = 95
        Me.DateTimePicker1.Visible = False
        '
        'Txt_Money
        '
        Me.Txt_Money.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Money.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Money.Location = New System.Drawing.Point(364, 250)
        Me.Txt_Money.Multiline = True
        Me.Txt_Money.Name = "Txt_Money"
        Me.Txt_Money.Size = New System.Drawing.Size(494, 26)
        Me.Txt_Money.TabIndex = 94
        Me.Txt_Money.Text = "0.00"
        Me.Txt_Money.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl16.Location = New System.Drawing.Point(275, 253)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(83, 18)
        Me.LabelControl16.TabIndex = 93
        Me.LabelControl16.Text = "ยอดเงินโอน :"
        '
        'Lbl_Monney2
        '
        Me.Lbl_Monney2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Monney2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Monney2.Location = New System.Drawing.Point(160, 193)
        Me.Lbl_Monney2.Name = "Lbl_Monney2"
        Me.Lbl_Monney2.Size = New System.Drawing.Size(6, 18)
        Me.Lbl_Monney2.TabIndex = 76
        Me.Lbl_Monney2.Text = "-"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.Txt_Book_S2)
        Me.GroupControl2.Controls.Add(Me.Txt_Book_ID2)
        Me.GroupControl2.Controls.Add(Me.LabelControl4)
        Me.GroupControl2.Controls.Add(Me.Lbl_Monney2)
        Me.GroupControl2.Controls.Add(Me.LabelControl10)
        Me.GroupControl2.Controls.Add(Me.Lbl_Pay2)
        Me.GroupControl2.Controls.Add(Me.LabelControl12)
        Me.GroupControl2.Controls.Add(Me.Lbl_RCV2)
        Me.GroupControl2.Controls.Add(Me.LabelControl14)
        Me.GroupControl2.Controls.Add(Me.LabelControl15)
        Me.GroupControl2.Controls.Add(Me.Comb_Book_Name2)
        Me.GroupControl2.Location = New System.Drawing.Point(638, 9)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(551, 225)
        Me.GroupControl2.TabIndex = 89
        Me.GroupControl2.Text = "สมุดบัญชีปลายทาง"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Location = New System.Drawing.Point(25, 92)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(69, 16)
        Me.LabelControl1.TabIndex = 106
        Me.LabelControl1.Text = "บัญชี/สาขา :"
        '
        'Txt_Book_S2
        '
        Me.Txt_Book_S2.Enabled = False
        Me.Txt_Book_S2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Book_S2.ForeColor = System.Drawing.Color.Blue
        Me.Txt_Book_S2.Location = New System.Drawing.Point(100, 90)
        Me.Txt_Book_S2.Name = "Txt_Book_S2"
        Me.Txt_Book_S2.ReadOnly = True
        Me.Txt_Book_S2.Size = New System.Drawing.Size(434, 23)
        Me.Txt_Book_S2.TabIndex = 105
        Me.Txt_Book_S2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Book_ID2
        '
        Me.Txt_Book_ID2.Enabled = False
        Me.Txt_Book_ID2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Book_ID2.ForeColor = System.Drawing.Color.Blue
        Me.Txt_Book_ID2.Location = New System.Drawing.Point(100, 57)
        Me.Txt_Book_ID2.Name = "Txt_Book_ID2"
        Me.Txt_Book_ID2.ReadOnly = True
        Me.Txt_Book_ID2.Size = New System.Drawing.Size(434, 23)
        Me.Txt_Book_ID2.TabIndex = 104
        Me.Txt_Book_ID2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl4.Location = New System.Drawing.Point(31, 60)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(63, 18)
        Me.LabelControl4.TabIndex = 103
        Me.LabelControl4.Text = "เลขบัญชี :"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.LabelControl10.Location = New System.Drawing.Point(25, 193)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(129, 18)
        Me.LabelControl10.TabIndex = 75
        Me.LabelControl10.Text = "รวมยอดเงินคงเหลือ :"
        '
        'Lbl_Pay2
        '
        Me.Lbl_Pay2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Pay2.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Pay2.Location = New System.Drawing.Point(100, 160)
        Me.Lbl_Pay2.Name = "Lbl_Pay2"
        Me.Lbl_Pay2.Size = New System.Drawing.Size(5, 18)
        Me.Lbl_Pay2.TabIndex = 74
        Me.Lbl_Pay2.Text = "-"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.LabelControl12.Location = New System.Drawing.Point(25, 160)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(78, 18)
        Me.LabelControl12.TabIndex = 73
        Me.LabelControl12.Text = "รวมรายจ่าย :"
        '
        'Lbl_RCV2
        '
        Me.Lbl_RCV2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_RCV2.Appearance.ForeColor = System.Drawing.Color.Green
        Me.Lbl_RCV2.Location = New System.Drawing.Point(100, 127)
        Me.Lbl_RCV2.Name = "Lbl_RCV2"
        Me.Lbl_RCV2.Size = New System.Drawing.Size(5, 18)
        Me.Lbl_RCV2.TabIndex = 72
        Me.Lbl_RCV2.Text = "-"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.LabelControl14.Location = New System.Drawing.Point(25, 127)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(69, 18)
        Me.LabelControl14.TabIndex = 71
        Me.LabelControl14.Text = "รวมรายรับ :"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl15.Location = New System.Drawing.Point(9, 29)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(85, 18)
        Me.LabelControl15.TabIndex = 50
        Me.LabelControl15.Text = "ชื่อสมุดบัญชี :"
        '
        'Comb_Book_Name2
        '
        Me.Comb_Book_Name2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Comb_Book_Name2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Comb_Book_Name2.BackColor = System.Drawing.Color.White
        Me.Comb_Book_Name2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Comb_Book_Name2.ForeColor = System.Drawing.Color.Black
        Me.Comb_Book_Name2.FormattingEnabled = True
        Me.Comb_Book_Name2.Location = New System.Drawing.Point(100, 26)
        Me.Comb_Book_Name2.Name = "Comb_Book_Name2"
        Me.Comb_Book_Name2.Size = New System.Drawing.Size(434, 26)
        Me.Comb_Book_Name2.TabIndex = 49
        Me.Comb_Book_Name2.Tag = ""
        Me.Comb_Book_Name2.Text = "-"
        '
        'Combo_Remark
        '
        Me.Combo_Remark.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Remark.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Remark.BackColor = System.Drawing.Color.White
        Me.Combo_Remark.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combo_Remark.ForeColor = System.Drawing.Color.Black
        Me.Combo_Remark.FormattingEnabled = True
        Me.Combo_Remark.Location = New System.Drawing.Point(364, 301)
        Me.Combo_Remark.Name = "Combo_Remark"
        Me.Combo_Remark.Size = New System.Drawing.Size(494, 26)
        Me.Combo_Remark.TabIndex = 88
        Me.Combo_Remark.Tag = ""
        Me.Combo_Remark.Text = "-"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Lbl_Book_s)
        Me.GroupControl1.Controls.Add(Me.Txt_Book_S1)
        Me.GroupControl1.Controls.Add(Me.Txt_Book_ID1)
        Me.GroupControl1.Controls.Add(Me.Lbl_Book_ID)
        Me.GroupControl1.Controls.Add(Me.Lbl_Monney)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.Lbl_Pay)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.Lbl_RCV)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.Comb_Book_Name1)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 9)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(561, 225)
        Me.GroupControl1.TabIndex = 86
        Me.GroupControl1.Text = "สมุดบัญชีต้นทาง"
        '
        'Lbl_Book_s
        '
        Me.Lbl_Book_s.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Book_s.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Book_s.Location = New System.Drawing.Point(25, 94)
        Me.Lbl_Book_s.Name = "Lbl_Book_s"
        Me.Lbl_Book_s.Size = New System.Drawing.Size(69, 16)
        Me.Lbl_Book_s.TabIndex = 102
        Me.Lbl_Book_s.Text = "บัญชี/สาขา :"
        '
        'Txt_Book_S1
        '
        Me.Txt_Book_S1.Enabled = False
        Me.Txt_Book_S1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Book_S1.ForeColor = System.Drawing.Color.Blue
        Me.Txt_Book_S1.Location = New System.Drawing.Point(100, 92)
        Me.Txt_Book_S1.Name = "Txt_Book_S1"
        Me.Txt_Book_S1.ReadOnly = True
        Me.Txt_Book_S1.Size = New System.Drawing.Size(445, 23)
        Me.Txt_Book_S1.TabIndex = 101
        Me.Txt_Book_S1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Book_ID1
        '
        Me.Txt_Book_ID1.Enabled = False
        Me.Txt_Book_ID1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Book_ID1.ForeColor = System.Drawing.Color.Blue
        Me.Txt_Book_ID1.Location = New System.Drawing.Point(100, 59)
        Me.Txt_Book_ID1.Name = "Txt_Book_ID1"
        Me.Txt_Book_ID1.ReadOnly = True
        Me.Txt_Book_ID1.Size = New System.Drawing.Size(445, 23)
        Me.Txt_Book_ID1.TabIndex = 100
        Me.Txt_Book_ID1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Book_ID
        '
        Me.Lbl_Book_ID.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Book_ID.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Book_ID.Location = New System.Drawing.Point(31, 62)
        Me.Lbl_Book_ID.Name = "Lbl_Book_ID"
        Me.Lbl_Book_ID.Size = New System.Drawing.Size(63, 18)
        Me.Lbl_Book_ID.TabIndex = 99
        Me.Lbl_Book_ID.Text = "เลขบัญชี :"
        '
        'Lbl_Monney
        '
        Me.Lbl_Monney.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Monney.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Monney.Location = New System.Drawing.Point(166, 193)
        Me.Lbl_Monney.Name = "Lbl_Monney"
        Me.Lbl_Monney.Size = New System.Drawing.Size(6, 18)
        Me.Lbl_Monney.TabIndex = 76
        Me.Lbl_Monney.Text = "-"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.LabelControl8.Location = New System.Drawing.Point(31, 193)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(129, 18)
        Me.LabelControl8.TabIndex = 75
        Me.LabelControl8.Text = "รวมยอดเงินคงเหลือ :"
        '
        'Lbl_Pay
        '
        Me.Lbl_Pay.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Pay.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Pay.Location = New System.Drawing.Point(106, 160)
        Me.Lbl_Pay.Name = "Lbl_Pay"
        Me.Lbl_Pay.Size = New System.Drawing.Size(5, 18)
        Me.Lbl_Pay.TabIndex = 74
        Me.Lbl_Pay.Text = "-"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.LabelControl6.Location = New System.Drawing.Point(31, 160)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(78, 18)
        Me.LabelControl6.TabIndex = 73
        Me.LabelControl6.Text = "รวมรายจ่าย :"
        '
        'Lbl_RCV
        '
        Me.Lbl_RCV.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_RCV.Appearance.ForeColor = System.Drawing.Color.Green
        Me.Lbl_RCV.Location = New System.Drawing.Point(106, 127)
        Me.Lbl_RCV.Name = "Lbl_RCV"
        Me.Lbl_RCV.Size = New System.Drawing.Size(5, 18)
        Me.Lbl_RCV.TabIndex = 72
        Me.Lbl_RCV.Text = "-"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.LabelControl3.Location = New System.Drawing.Point(31, 127)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(69, 18)
        Me.LabelControl3.TabIndex = 71
        Me.LabelControl3.Text = "รวมรายรับ :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl2.Location = New System.Drawing.Point(9, 29)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(85, 18)
        Me.LabelControl2.TabIndex = 50
        Me.LabelControl2.Text = "ชื่อสมุดบัญชี :"
        '
        'Comb_Book_Name1
        '
        Me.Comb_Book_Name1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Comb_Book_Name1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Comb_Book_Name1.BackColor = System.Drawing.Color.White
        Me.Comb_Book_Name1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Comb_Book_Name1.ForeColor = System.Drawing.Color.Black
        Me.Comb_Book_Name1.FormattingEnabled = True
        Me.Comb_Book_Name1.Location = New System.Drawing.Point(100, 26)
        Me.Comb_Book_Name1.Name = "Comb_Book_Name1"
        Me.Comb_Book_Name1.Size = New System.Drawing.Size(445, 26)
        Me.Comb_Book_Name1.TabIndex = 49
        Me.Comb_Book_Name1.Tag = ""
        Me.Comb_Book_Name1.Text = "-"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.LabelControl5.Location = New System.Drawing.Point(289, 304)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(69, 18)
        Me.LabelControl5.TabIndex = 87
        Me.LabelControl5.Text = "หมายเหตุ :"
        '
        'Btn_Con_firm
        '
        Me.Btn_Con_firm.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Con_firm.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Con_firm.Appearance.Options.UseFont = True
        Me.Btn_Con_firm.Appearance.Options.UseForeColor = True
        Me.Btn_Con_firm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Con_firm.Image = CType(resources.GetObject("Btn_Con_firm.Image"), System.Drawing.Image)
        Me.Btn_Con_firm.Location = New System.Drawing.Point(503, 343)
        Me.Btn_Con_firm.Name = "Btn_Con_firm"
        Me.Btn_Con_firm.Size = New System.Drawing.Size(219, 37)
        Me.Btn_Con_firm.TabIndex = 92
        Me.Btn_Con_firm.Text = "ยืนยันการโอนยอดเงิน"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(579, 103)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(27, 32)
        Me.PictureBox2.TabIndex = 91
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(604, 103)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(28, 32)
        Me.PictureBox1.TabIndex = 90
        Me.PictureBox1.TabStop = False
        '
        'frm_Sen_to_Monney
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1201, 390)
        Me.Controls.Add(Me.Txt_Bills)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Txt_Money)
        Me.Controls.Add(Me.LabelControl16)
        Me.Controls.Add(Me.Btn_Con_firm)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.Combo_Remark)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.LabelControl5)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_Sen_to_Monney"
        Me.Text = "โอนยอดเงินระหว่างสมุดบัญชี"
        CType(Me.Txt_Bills.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Txt_Bills As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents Txt_Money As TextBox
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_Con_firm As DevExpress.XtraEditors.CheckButton
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Lbl_Monney2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Pay2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_RCV2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Comb_Book_Name2 As ComboBox
    Friend WithEvents Combo_Remark As ComboBox
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Lbl_Monney As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Pay As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_RCV As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Comb_Book_Name1 As ComboBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Book_S2 As TextBox
    Friend WithEvents Txt_Book_ID2 As TextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Book_s As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Book_S1 As TextBox
    Friend WithEvents Txt_Book_ID1 As TextBox
    Friend WithEvents Lbl_Book_ID As DevExpress.XtraEditors.LabelControl
End Class
