<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Recive_Select_Day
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Recive_Select_Day))
        Me.Lbl_Total_cos = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Total_Qty = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Next_Month = New DevExpress.XtraEditors.CheckButton()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.flDays = New System.Windows.Forms.FlowLayoutPanel()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_sun = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Back_Month = New DevExpress.XtraEditors.CheckButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.lblMonthAndYear = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Today = New DevExpress.XtraEditors.DropDownButton()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Total_Bill = New DevExpress.XtraEditors.LabelControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Recive_PRD_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BtnHolidayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Discount = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Total_cos_net = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_Total_cos
        '
        Me.Lbl_Total_cos.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Total_cos.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Total_cos.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.Lbl_Total_cos.Location = New System.Drawing.Point(392, 12)
        Me.Lbl_Total_cos.Name = "Lbl_Total_cos"
        Me.Lbl_Total_cos.Size = New System.Drawing.Size(10, 18)
        Me.Lbl_Total_cos.TabIndex = 82
        Me.Lbl_Total_cos.Text = "0"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl11.Location = New System.Drawing.Point(380, 28)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(83, 16)
        Me.LabelControl11.TabIndex = 81
        Me.LabelControl11.Text = "รวมต้นทุนสินค้า"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl7.Location = New System.Drawing.Point(269, 28)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(69, 16)
        Me.LabelControl7.TabIndex = 76
        Me.LabelControl7.Text = "รวมจำนวนรับ"
        '
        'Lbl_Total_Qty
        '
        Me.Lbl_Total_Qty.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Total_Qty.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Total_Qty.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.Lbl_Total_Qty.Location = New System.Drawing.Point(287, 12)
        Me.Lbl_Total_Qty.Name = "Lbl_Total_Qty"
        Me.Lbl_Total_Qty.Size = New System.Drawing.Size(10, 18)
        Me.Lbl_Total_Qty.TabIndex = 75
        Me.Lbl_Total_Qty.Text = "0"
        '
        'Btn_Next_Month
        '
        Me.Btn_Next_Month.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Next_Month.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Next_Month.Appearance.Options.UseFont = True
        Me.Btn_Next_Month.Appearance.Options.UseForeColor = True
        Me.Btn_Next_Month.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Next_Month.Image = CType(resources.GetObject("Btn_Next_Month.Image"), System.Drawing.Image)
        Me.Btn_Next_Month.Location = New System.Drawing.Point(1256, 5)
        Me.Btn_Next_Month.Name = "Btn_Next_Month"
        Me.Btn_Next_Month.Size = New System.Drawing.Size(99, 29)
        Me.Btn_Next_Month.TabIndex = 57
        Me.Btn_Next_Month.Text = "ถัดไป"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.flDays)
        Me.PanelControl3.Controls.Add(Me.PanelControl4)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1353, 614)
        Me.PanelControl3.TabIndex = 2
        '
        'flDays
        '
        Me.flDays.AutoScroll = True
        Me.flDays.BackColor = System.Drawing.Color.White
        Me.flDays.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flDays.Location = New System.Drawing.Point(2, 32)
        Me.flDays.Name = "flDays"
        Me.flDays.Size = New System.Drawing.Size(1349, 580)
        Me.flDays.TabIndex = 5
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.LabelControl6)
        Me.PanelControl4.Controls.Add(Me.LabelControl5)
        Me.PanelControl4.Controls.Add(Me.LabelControl4)
        Me.PanelControl4.Controls.Add(Me.LabelControl3)
        Me.PanelControl4.Controls.Add(Me.LabelControl2)
        Me.PanelControl4.Controls.Add(Me.LabelControl1)
        Me.PanelControl4.Controls.Add(Me.Lbl_sun)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(1349, 30)
        Me.PanelControl4.TabIndex = 4
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl6.Location = New System.Drawing.Point(1150, 6)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(68, 19)
        Me.LabelControl6.TabIndex = 77
        Me.LabelControl6.Text = "เสาร์/Sat"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Turquoise
        Me.LabelControl5.Location = New System.Drawing.Point(988, 6)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(60, 19)
        Me.LabelControl5.TabIndex = 76
        Me.LabelControl5.Text = "ศุกร์/Fri"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl4.Location = New System.Drawing.Point(785, 6)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(85, 19)
        Me.LabelControl4.TabIndex = 75
        Me.LabelControl4.Text = "พฤหัส/Thu"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl3.Location = New System.Drawing.Point(609, 6)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(68, 19)
        Me.LabelControl3.TabIndex = 74
        Me.LabelControl3.Text = "พุธ/Wed"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl2.Location = New System.Drawing.Point(401, 6)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(87, 19)
        Me.LabelControl2.TabIndex = 73
        Me.LabelControl2.Text = "อังคาร/Tue"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Gold
        Me.LabelControl1.Location = New System.Drawing.Point(208, 6)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(84, 19)
        Me.LabelControl1.TabIndex = 72
        Me.LabelControl1.Text = "จันทร์/Mon"
        '
        'Lbl_sun
        '
        Me.Lbl_sun.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_sun.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Lbl_sun.Location = New System.Drawing.Point(25, 5)
        Me.Lbl_sun.Name = "Lbl_sun"
        Me.Lbl_sun.Size = New System.Drawing.Size(92, 19)
        Me.Lbl_sun.TabIndex = 71
        Me.Lbl_sun.Text = "อาทิตย์/Sun"
        '
        'Btn_Back_Month
        '
        Me.Btn_Back_Month.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Back_Month.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Back_Month.Appearance.Options.UseFont = True
        Me.Btn_Back_Month.Appearance.Options.UseForeColor = True
        Me.Btn_Back_Month.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Back_Month.Image = CType(resources.GetObject("Btn_Back_Month.Image"), System.Drawing.Image)
        Me.Btn_Back_Month.Location = New System.Drawing.Point(1038, 5)
        Me.Btn_Back_Month.Name = "Btn_Back_Month"
        Me.Btn_Back_Month.Size = New System.Drawing.Size(99, 29)
        Me.Btn_Back_Month.TabIndex = 58
        Me.Btn_Back_Month.Text = "ก่อนหน้า"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.PanelControl3)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl2.Location = New System.Drawing.Point(0, 50)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1357, 618)
        Me.PanelControl2.TabIndex = 29
        '
        'lblMonthAndYear
        '
        Me.lblMonthAndYear.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonthAndYear.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblMonthAndYear.Location = New System.Drawing.Point(748, 5)
        Me.lblMonthAndYear.Name = "lblMonthAndYear"
        Me.lblMonthAndYear.Size = New System.Drawing.Size(86, 33)
        Me.lblMonthAndYear.TabIndex = 70
        Me.lblMonthAndYear.Text = "Month"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Lbl_Total_cos_net)
        Me.PanelControl1.Controls.Add(Me.LabelControl12)
        Me.PanelControl1.Controls.Add(Me.Lbl_Discount)
        Me.PanelControl1.Controls.Add(Me.LabelControl9)
        Me.PanelControl1.Controls.Add(Me.CheckButton1)
        Me.PanelControl1.Controls.Add(Me.Btn_Today)
        Me.PanelControl1.Controls.Add(Me.LabelControl8)
        Me.PanelControl1.Controls.Add(Me.Lbl_Total_Bill)
        Me.PanelControl1.Controls.Add(Me.Lbl_Total_cos)
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.LabelControl7)
        Me.PanelControl1.Controls.Add(Me.Lbl_Total_Qty)
        Me.PanelControl1.Controls.Add(Me.Btn_Next_Month)
        Me.PanelControl1.Controls.Add(Me.Btn_Back_Month)
        Me.PanelControl1.Controls.Add(Me.lblMonthAndYear)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1354, 50)
        Me.PanelControl1.TabIndex = 28
        '
        'CheckButton1
        '
        Me.CheckButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckButton1.Appearance.Options.UseFont = True
        Me.CheckButton1.Appearance.Options.UseForeColor = True
        Me.CheckButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton1.Image = CType(resources.GetObject("CheckButton1.Image"), System.Drawing.Image)
        Me.CheckButton1.Location = New System.Drawing.Point(7, 4)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(114, 40)
        Me.CheckButton1.TabIndex = 93
        Me.CheckButton1.Text = "รวม >"
        '
        'Btn_Today
        '
        Me.Btn_Today.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Today.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Today.Appearance.Options.UseFont = True
        Me.Btn_Today.Appearance.Options.UseForeColor = True
        Me.Btn_Today.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Today.Image = CType(resources.GetObject("Btn_Today.Image"), System.Drawing.Image)
        Me.Btn_Today.Location = New System.Drawing.Point(1144, 4)
        Me.Btn_Today.Name = "Btn_Today"
        Me.Btn_Today.Size = New System.Drawing.Size(106, 30)
        Me.Btn_Today.TabIndex = 92
        Me.Btn_Today.Text = "ปัจจุบัน"
        Me.Btn_Today.ToolTip = "คลิกปุ่มเพื่อเลื่อนดูเดือนปัจจุบัน หรือลูกศร เพื่อเปิดหน้าต่างบันทึกรายรับ - ร" &
    "ายจ่าย"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl8.Location = New System.Drawing.Point(145, 28)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(85, 16)
        Me.LabelControl8.TabIndex = 88
        Me.LabelControl8.Text = "รวมจำนวนบิลรับ"
        '
        'Lbl_Total_Bill
        '
        Me.Lbl_Total_Bill.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Total_Bill.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Total_Bill.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.Lbl_Total_Bill.Location = New System.Drawing.Point(172, 12)
        Me.Lbl_Total_Bill.Name = "Lbl_Total_Bill"
        Me.Lbl_Total_Bill.Size = New System.Drawing.Size(10, 18)
        Me.Lbl_Total_Bill.TabIndex = 87
        Me.Lbl_Total_Bill.Text = "0"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Recive_PRD_ToolStripMenuItem, Me.BtnHolidayToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(224, 80)
        '
        'Recive_PRD_ToolStripMenuItem
        '
        Me.Recive_PRD_ToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Recive_PRD_ToolStripMenuItem.Image = CType(resources.GetObject("Recive_PRD_ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.Recive_PRD_ToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Recive_PRD_ToolStripMenuItem.Name = "Recive_PRD_ToolStripMenuItem"
        Me.Recive_PRD_ToolStripMenuItem.Size = New System.Drawing.Size(223, 38)
        Me.Recive_PRD_ToolStripMenuItem.Text = "เปิดหน้าต่าง รับเข้าสินค้า"
        '
        'BtnHolidayToolStripMenuItem
        '
        Me.BtnHolidayToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnHolidayToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnHolidayToolStripMenuItem.Image = CType(resources.GetObject("BtnHolidayToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BtnHolidayToolStripMenuItem.Name = "BtnHolidayToolStripMenuItem"
        Me.BtnHolidayToolStripMenuItem.Size = New System.Drawing.Size(223, 38)
        Me.BtnHolidayToolStripMenuItem.Text = "บันทึกวันสำคัญหรือวันหยุด"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl9.Location = New System.Drawing.Point(497, 28)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(58, 16)
        Me.LabelControl9.TabIndex = 94
        Me.LabelControl9.Text = "รวมส่วนลด"
        '
        'Lbl_Discount
        '
        Me.Lbl_Discount.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Discount.Appearance.ForeColor = System.Drawing.Color.Green
        Me.Lbl_Discount.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.Lbl_Discount.Location = New System.Drawing.Point(512, 12)
        Me.Lbl_Discount.Name = "Lbl_Discount"
        Me.Lbl_Discount.Size = New System.Drawing.Size(10, 18)
        Me.Lbl_Discount.TabIndex = 95
        Me.Lbl_Discount.Text = "0"
        '
        'Lbl_Total_cos_net
        '
        Me.Lbl_Total_cos_net.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Total_cos_net.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Total_cos_net.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.Lbl_Total_cos_net.Location = New System.Drawing.Point(614, 12)
        Me.Lbl_Total_cos_net.Name = "Lbl_Total_cos_net"
        Me.Lbl_Total_cos_net.Size = New System.Drawing.Size(10, 18)
        Me.Lbl_Total_cos_net.TabIndex = 97
        Me.Lbl_Total_cos_net.Text = "0"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl12.Location = New System.Drawing.Point(602, 28)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(77, 16)
        Me.LabelControl12.TabIndex = 96
        Me.LabelControl12.Text = "รวมต้นทุนสุทธิ"
        '
        'frm_Recive_Select_Day
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1354, 668)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_Recive_Select_Day"
        Me.Text = "ตารางปฏิทินรับเข้าสินค้าประจำวันที่"
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lbl_Total_cos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Total_Qty As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_Next_Month As DevExpress.XtraEditors.CheckButton
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents flDays As FlowLayoutPanel
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_sun As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_Back_Month As DevExpress.XtraEditors.CheckButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblMonthAndYear As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Total_Bill As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_Today As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Recive_PRD_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BtnHolidayToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CheckButton1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Lbl_Total_cos_net As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Discount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
End Class
