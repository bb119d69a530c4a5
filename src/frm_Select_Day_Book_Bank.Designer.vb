<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Select_Day_Book_Bank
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Select_Day_Book_Bank))
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_BK_Name = New System.Windows.Forms.ComboBox()
        Me.Lbl_Total_Money = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Total_pay = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Total_RCV = New DevExpress.XtraEditors.LabelControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Save_Monney_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.flDays = New System.Windows.Forms.FlowLayoutPanel()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.CheckButton7 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton6 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton5 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton4 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton3 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton2 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        Me.lblMonthAndYear = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Btn_Today = New DevExpress.XtraEditors.DropDownButton()
        Me.Btn_Next_Month = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Back_Month = New DevExpress.XtraEditors.CheckButton()
        Me.BtnHolidayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl11.Location = New System.Drawing.Point(5, 12)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl11.TabIndex = 94
        Me.LabelControl11.Text = "สมุดบัญชี"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl10.Location = New System.Drawing.Point(327, 12)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(9, 16)
        Me.LabelControl10.TabIndex = 93
        Me.LabelControl10.Text = ">"
        '
        'Combo_BK_Name
        '
        Me.Combo_BK_Name.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_BK_Name.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_BK_Name.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_BK_Name.ForeColor = System.Drawing.Color.Navy
        Me.Combo_BK_Name.FormattingEnabled = True
        Me.Combo_BK_Name.Location = New System.Drawing.Point(62, 9)
        Me.Combo_BK_Name.Name = "Combo_BK_Name"
        Me.Combo_BK_Name.Size = New System.Drawing.Size(259, 24)
        Me.Combo_BK_Name.TabIndex = 92
        '
        'Lbl_Total_Money
        '
        Me.Lbl_Total_Money.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Total_Money.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Total_Money.LineLocation = CType(2, DevExpress.XtraEditors.LineLocation)
        Me.Lbl_Total_Money.Location = New System.Drawing.Point(640, 6)
        Me.Lbl_Total_Money.Name = "Lbl_Total_Money"
        Me.Lbl_Total_Money.Size = New System.Drawing.Size(49, 18)
        Me.Lbl_Total_Money.TabIndex = 80
        Me.Lbl_Total_Money.Text = "Money"
        '
        'Lbl_Total_pay
        '
        Me.Lbl_Total_pay.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Total_pay.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Total_pay.LineLocation = CType(2, DevExpress.XtraEditors.LineLocation)
        Me.Lbl_Total_pay.Location = New System.Drawing.Point(496, 6)
        Me.Lbl_Total_pay.Name = "Lbl_Total_pay"
        Me.Lbl_Total_pay.Size = New System.Drawing.Size(28, 18)
        Me.Lbl_Total_pay.TabIndex = 79
        Me.Lbl_Total_pay.Text = "Pay"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl9.Location = New System.Drawing.Point(649, 23)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(42, 16)
        Me.LabelControl9.TabIndex = 78
        Me.LabelControl9.Text = "คงเหลือ"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl8.Location = New System.Drawing.Point(505, 23)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(41, 16)
        Me.LabelControl8.TabIndex = 77
        Me.LabelControl8.Text = "รวมจ่าย"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl7.Location = New System.Drawing.Point(351, 24)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(34, 16)
        Me.LabelControl7.TabIndex = 76
        Me.LabelControl7.Text = "รวมรับ"
        '
        'Lbl_Total_RCV
        '
        Me.Lbl_Total_RCV.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Total_RCV.Appearance.ForeColor = System.Drawing.Color.Green
        Me.Lbl_Total_RCV.LineLocation = CType(2, DevExpress.XtraEditors.LineLocation)
        Me.Lbl_Total_RCV.Location = New System.Drawing.Point(342, 6)
        Me.Lbl_Total_RCV.Name = "Lbl_Total_RCV"
        Me.Lbl_Total_RCV.Size = New System.Drawing.Size(32, 18)
        Me.Lbl_Total_RCV.TabIndex = 75
        Me.Lbl_Total_RCV.Text = "RCV"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Save_Monney_ToolStripMenuItem, Me.BtnHolidayToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(259, 86)
        '
        'Save_Monney_ToolStripMenuItem
        '
        Me.Save_Monney_ToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save_Monney_ToolStripMenuItem.Image = CType(resources.GetObject("Save_Monney_ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.Save_Monney_ToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Save_Monney_ToolStripMenuItem.Name = "Save_Monney_ToolStripMenuItem"
        Me.Save_Monney_ToolStripMenuItem.Size = New System.Drawing.Size(258, 30)
        Me.Save_Monney_ToolStripMenuItem.Text = "เปิดหน้าต่าง บันทึกรายรับ - รายจ่าย"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 45)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1329, 623)
        Me.PanelControl2.TabIndex = 25
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.BackColor = System.Drawing.Color.White
        Me.GroupControl1.Appearance.Options.UseBackColor = True
        Me.GroupControl1.Controls.Add(Me.flDays)
        Me.GroupControl1.Controls.Add(Me.PanelControl4)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1357, 619)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "กรุณาเลือกวันที่ในการบันทึก รายรับ - รายจ่าย"
        '
        'flDays
        '
        Me.flDays.AutoScroll = True
        Me.flDays.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flDays.Location = New System.Drawing.Point(2, 57)
        Me.flDays.Name = "flDays"
        Me.flDays.Size = New System.Drawing.Size(1353, 560)
        Me.flDays.TabIndex = 5
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.CheckButton7)
        Me.PanelControl4.Controls.Add(Me.CheckButton6)
        Me.PanelControl4.Controls.Add(Me.CheckButton5)
        Me.PanelControl4.Controls.Add(Me.CheckButton4)
        Me.PanelControl4.Controls.Add(Me.CheckButton3)
        Me.PanelControl4.Controls.Add(Me.CheckButton2)
        Me.PanelControl4.Controls.Add(Me.CheckButton1)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(2, 21)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(1353, 36)
        Me.PanelControl4.TabIndex = 4
        '
        'CheckButton7
        '
        Me.CheckButton7.AllowFocus = False
        Me.CheckButton7.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[False]
        Me.CheckButton7.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton7.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton7.Appearance.Options.UseFont = True
        Me.CheckButton7.Appearance.Options.UseForeColor = True
        Me.CheckButton7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckButton7.Location = New System.Drawing.Point(1121, 4)
        Me.CheckButton7.Name = "CheckButton7"
        Me.CheckButton7.Size = New System.Drawing.Size(178, 30)
        Me.CheckButton7.TabIndex = 98
        Me.CheckButton7.Text = "เสาร์/Sat"
        '
        'CheckButton6
        '
        Me.CheckButton6.AllowFocus = False
        Me.CheckButton6.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[False]
        Me.CheckButton6.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckButton6.Appearance.Options.UseFont = True
        Me.CheckButton6.Appearance.Options.UseForeColor = True
        Me.CheckButton6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckButton6.Location = New System.Drawing.Point(935, 4)
        Me.CheckButton6.Name = "CheckButton6"
        Me.CheckButton6.Size = New System.Drawing.Size(178, 30)
        Me.CheckButton6.TabIndex = 97
        Me.CheckButton6.Text = "ศุกร์/Fri"
        '
        'CheckButton5
        '
        Me.CheckButton5.AllowFocus = False
        Me.CheckButton5.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[False]
        Me.CheckButton5.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckButton5.Appearance.Options.UseFont = True
        Me.CheckButton5.Appearance.Options.UseForeColor = True
        Me.CheckButton5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckButton5.Location = New System.Drawing.Point(749, 4)
        Me.CheckButton5.Name = "CheckButton5"
        Me.CheckButton5.Size = New System.Drawing.Size(178, 30)
        Me.CheckButton5.TabIndex = 96
        Me.CheckButton5.Text = "พฤหัส/Thu"
        '
        'CheckButton4
        '
        Me.CheckButton4.AllowFocus = False
        Me.CheckButton4.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[False]
        Me.CheckButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckButton4.Appearance.Options.UseFont = True
        Me.CheckButton4.Appearance.Options.UseForeColor = True
        Me.CheckButton4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckButton4.Location = New System.Drawing.Point(563, 4)
        Me.CheckButton4.Name = "CheckButton4"
        Me.CheckButton4.Size = New System.Drawing.Size(178, 30)
        Me.CheckButton4.TabIndex = 95
        Me.CheckButton4.Text = "พุธ/Wed"
        '
        'CheckButton3
        '
        Me.CheckButton3.AllowFocus = False
        Me.CheckButton3.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[False]
        Me.CheckButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckButton3.Appearance.Options.UseFont = True
        Me.CheckButton3.Appearance.Options.UseForeColor = True
        Me.CheckButton3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckButton3.Location = New System.Drawing.Point(376, 4)
        Me.CheckButton3.Name = "CheckButton3"
        Me.CheckButton3.Size = New System.Drawing.Size(178, 30)
        Me.CheckButton3.TabIndex = 94
        Me.CheckButton3.Text = "อังคาร/Tue"
        '
        'CheckButton2
        '
        Me.CheckButton2.AllowFocus = False
        Me.CheckButton2.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[False]
        Me.CheckButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton2.Appearance.ForeColor = System.Drawing.Color.Orange
        Me.CheckButton2.Appearance.Options.UseFont = True
        Me.CheckButton2.Appearance.Options.UseForeColor = True
        Me.CheckButton2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckButton2.Location = New System.Drawing.Point(190, 4)
        Me.CheckButton2.Name = "CheckButton2"
        Me.CheckButton2.Size = New System.Drawing.Size(178, 30)
        Me.CheckButton2.TabIndex = 93
        Me.CheckButton2.Text = "จันทร์/Mon"
        '
        'CheckButton1
        '
        Me.CheckButton1.AllowFocus = False
        Me.CheckButton1.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[False]
        Me.CheckButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton1.Appearance.ForeColor = System.Drawing.Color.Red
        Me.CheckButton1.Appearance.Options.UseFont = True
        Me.CheckButton1.Appearance.Options.UseForeColor = True
        Me.CheckButton1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckButton1.Location = New System.Drawing.Point(4, 4)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(178, 30)
        Me.CheckButton1.TabIndex = 92
        Me.CheckButton1.Text = "อาทิตย์/Sun"
        '
        'lblMonthAndYear
        '
        Me.lblMonthAndYear.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonthAndYear.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblMonthAndYear.Location = New System.Drawing.Point(772, 3)
        Me.lblMonthAndYear.Name = "lblMonthAndYear"
        Me.lblMonthAndYear.Size = New System.Drawing.Size(86, 33)
        Me.lblMonthAndYear.TabIndex = 70
        Me.lblMonthAndYear.Text = "Month"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.LabelControl10)
        Me.PanelControl1.Controls.Add(Me.Combo_BK_Name)
        Me.PanelControl1.Controls.Add(Me.Btn_Today)
        Me.PanelControl1.Controls.Add(Me.Lbl_Total_Money)
        Me.PanelControl1.Controls.Add(Me.Lbl_Total_pay)
        Me.PanelControl1.Controls.Add(Me.LabelControl9)
        Me.PanelControl1.Controls.Add(Me.LabelControl8)
        Me.PanelControl1.Controls.Add(Me.LabelControl7)
        Me.PanelControl1.Controls.Add(Me.Lbl_Total_RCV)
        Me.PanelControl1.Controls.Add(Me.Btn_Next_Month)
        Me.PanelControl1.Controls.Add(Me.Btn_Back_Month)
        Me.PanelControl1.Controls.Add(Me.lblMonthAndYear)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1329, 45)
        Me.PanelControl1.TabIndex = 24
        '
        'Btn_Today
        '
        Me.Btn_Today.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Btn_Today.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Today.Appearance.Options.UseFont = True
        Me.Btn_Today.Appearance.Options.UseForeColor = True
        Me.Btn_Today.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Today.Image = CType(resources.GetObject("Btn_Today.Image"), System.Drawing.Image)
        Me.Btn_Today.Location = New System.Drawing.Point(1114, 6)
        Me.Btn_Today.Name = "Btn_Today"
        Me.Btn_Today.Size = New System.Drawing.Size(115, 30)
        Me.Btn_Today.TabIndex = 90
        Me.Btn_Today.Text = "ปัจจุบัน"
        Me.Btn_Today.ToolTip = "คลิกปุ่มเพื่อเลื่อนดูเดือนปัจจุบัน หรือลูกศร เพื่อเปิดหน้าต่างบันทึกรายรับ - รายจ่าย"
        '
        'Btn_Next_Month
        '
        Me.Btn_Next_Month.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Next_Month.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Next_Month.Appearance.Options.UseFont = True
        Me.Btn_Next_Month.Appearance.Options.UseForeColor = True
        Me.Btn_Next_Month.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Next_Month.Image = CType(resources.GetObject("Btn_Next_Month.Image"), System.Drawing.Image)
        Me.Btn_Next_Month.Location = New System.Drawing.Point(1234, 6)
        Me.Btn_Next_Month.Name = "Btn_Next_Month"
        Me.Btn_Next_Month.Size = New System.Drawing.Size(90, 30)
        Me.Btn_Next_Month.TabIndex = 57
        Me.Btn_Next_Month.Text = "ถัดไป"
        Me.Btn_Next_Month.ToolTip = "คลิกปุ่มเพื่อเลื่อนดูเดือนถัดไป"
        '
        'Btn_Back_Month
        '
        Me.Btn_Back_Month.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Back_Month.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Back_Month.Appearance.Options.UseFont = True
        Me.Btn_Back_Month.Appearance.Options.UseForeColor = True
        Me.Btn_Back_Month.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Back_Month.Image = CType(resources.GetObject("Btn_Back_Month.Image"), System.Drawing.Image)
        Me.Btn_Back_Month.Location = New System.Drawing.Point(1018, 6)
        Me.Btn_Back_Month.Name = "Btn_Back_Month"
        Me.Btn_Back_Month.Size = New System.Drawing.Size(90, 30)
        Me.Btn_Back_Month.TabIndex = 58
        Me.Btn_Back_Month.Text = "ก่อนหน้า"
        Me.Btn_Back_Month.ToolTip = "คลิกปุ่มเพื่อเลื่อนดูเดือนก่อนหน้า"
        '
        'BtnHolidayToolStripMenuItem
        '
        Me.BtnHolidayToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnHolidayToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnHolidayToolStripMenuItem.Image = CType(resources.GetObject("BtnHolidayToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BtnHolidayToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnHolidayToolStripMenuItem.Name = "BtnHolidayToolStripMenuItem"
        Me.BtnHolidayToolStripMenuItem.Size = New System.Drawing.Size(258, 30)
        Me.BtnHolidayToolStripMenuItem.Text = "บันทึกวันสำคัญหรือวันหยุด"
        '
        'frm_Select_Day_Book_Bank
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1329, 668)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_Select_Day_Book_Bank"
        Me.Text = "ตารางปฎิทินวันที่บันทึกรายรับ-รายจ่าย"
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Save_Monney_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_BK_Name As ComboBox
    Friend WithEvents Btn_Today As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents Lbl_Total_Money As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Total_pay As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Total_RCV As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Btn_Next_Month As DevExpress.XtraEditors.CheckButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents flDays As FlowLayoutPanel
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents CheckButton7 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton6 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton5 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton4 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton3 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton2 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Btn_Back_Month As DevExpress.XtraEditors.CheckButton
    Friend WithEvents lblMonthAndYear As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnHolidayToolStripMenuItem As ToolStripMenuItem
End Class
