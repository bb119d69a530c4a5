<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Make_an_appointment_Day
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
        Dim CheckButton2 As DevExpress.XtraEditors.CheckButton
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Make_an_appointment_Day))
        Me.lblMonthAndYear = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3_Week = New System.Windows.Forms.TableLayoutPanel()
        Me.CheckButton7 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton6 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton3 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton5 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton4 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton8 = New DevExpress.XtraEditors.CheckButton()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_New_Service = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip_Open_Mark_AP = New System.Windows.Forms.ToolStripMenuItem()
        Me.BtnHolidayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Lbl_Total_QTY = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Lbl_Model = New System.Windows.Forms.Label()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Today = New DevExpress.XtraEditors.DropDownButton()
        Me.Btn_Next_Month = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Back_Month = New DevExpress.XtraEditors.CheckButton()
        CheckButton2 = New DevExpress.XtraEditors.CheckButton()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.TableLayoutPanel3_Week.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CheckButton2
        '
        CheckButton2.AllowFocus = False
        CheckButton2.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[False]
        CheckButton2.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckButton2.Appearance.ForeColor = System.Drawing.Color.Red
        CheckButton2.Appearance.Options.UseFont = True
        CheckButton2.Appearance.Options.UseForeColor = True
        CheckButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        CheckButton2.CausesValidation = False
        CheckButton2.Cursor = System.Windows.Forms.Cursors.Arrow
        CheckButton2.Dock = System.Windows.Forms.DockStyle.Fill
        CheckButton2.Location = New System.Drawing.Point(3, 4)
        CheckButton2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        CheckButton2.Name = "CheckButton2"
        CheckButton2.Size = New System.Drawing.Size(236, 36)
        CheckButton2.TabIndex = 92
        CheckButton2.TabStop = False
        CheckButton2.Text = "อาทิตย์/Sun"
        '
        'lblMonthAndYear
        '
        Me.lblMonthAndYear.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonthAndYear.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblMonthAndYear.Appearance.Options.UseFont = True
        Me.lblMonthAndYear.Appearance.Options.UseForeColor = True
        Me.lblMonthAndYear.Location = New System.Drawing.Point(854, 6)
        Me.lblMonthAndYear.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblMonthAndYear.Name = "lblMonthAndYear"
        Me.lblMonthAndYear.Size = New System.Drawing.Size(86, 33)
        Me.lblMonthAndYear.TabIndex = 70
        Me.lblMonthAndYear.Text = "Month"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.TableLayoutPanel4)
        Me.PanelControl2.Controls.Add(Me.TableLayoutPanel3_Week)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 63)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1702, 759)
        Me.PanelControl2.TabIndex = 31
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.AllowDrop = True
        Me.TableLayoutPanel4.AutoScroll = True
        Me.TableLayoutPanel4.ColumnCount = 7
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(2, 46)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 6
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(1698, 711)
        Me.TableLayoutPanel4.TabIndex = 198
        '
        'TableLayoutPanel3_Week
        '
        Me.TableLayoutPanel3_Week.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel3_Week.ColumnCount = 7
        Me.TableLayoutPanel3_Week.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel3_Week.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel3_Week.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel3_Week.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel3_Week.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel3_Week.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel3_Week.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel3_Week.Controls.Add(Me.CheckButton7, 6, 0)
        Me.TableLayoutPanel3_Week.Controls.Add(CheckButton2, 0, 0)
        Me.TableLayoutPanel3_Week.Controls.Add(Me.CheckButton6, 5, 0)
        Me.TableLayoutPanel3_Week.Controls.Add(Me.CheckButton3, 1, 0)
        Me.TableLayoutPanel3_Week.Controls.Add(Me.CheckButton5, 4, 0)
        Me.TableLayoutPanel3_Week.Controls.Add(Me.CheckButton4, 2, 0)
        Me.TableLayoutPanel3_Week.Controls.Add(Me.CheckButton8, 3, 0)
        Me.TableLayoutPanel3_Week.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel3_Week.Location = New System.Drawing.Point(2, 2)
        Me.TableLayoutPanel3_Week.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TableLayoutPanel3_Week.Name = "TableLayoutPanel3_Week"
        Me.TableLayoutPanel3_Week.RowCount = 1
        Me.TableLayoutPanel3_Week.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3_Week.Size = New System.Drawing.Size(1698, 44)
        Me.TableLayoutPanel3_Week.TabIndex = 9
        '
        'CheckButton7
        '
        Me.CheckButton7.AllowFocus = False
        Me.CheckButton7.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[False]
        Me.CheckButton7.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold)
        Me.CheckButton7.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton7.Appearance.Options.UseFont = True
        Me.CheckButton7.Appearance.Options.UseForeColor = True
        Me.CheckButton7.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CheckButton7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckButton7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckButton7.Location = New System.Drawing.Point(1455, 4)
        Me.CheckButton7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton7.Name = "CheckButton7"
        Me.CheckButton7.Size = New System.Drawing.Size(240, 36)
        Me.CheckButton7.TabIndex = 98
        Me.CheckButton7.Text = "เสาร์/Sat"
        '
        'CheckButton6
        '
        Me.CheckButton6.AllowFocus = False
        Me.CheckButton6.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[False]
        Me.CheckButton6.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold)
        Me.CheckButton6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckButton6.Appearance.Options.UseFont = True
        Me.CheckButton6.Appearance.Options.UseForeColor = True
        Me.CheckButton6.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CheckButton6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckButton6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckButton6.Location = New System.Drawing.Point(1213, 4)
        Me.CheckButton6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton6.Name = "CheckButton6"
        Me.CheckButton6.Size = New System.Drawing.Size(236, 36)
        Me.CheckButton6.TabIndex = 97
        Me.CheckButton6.Text = "ศุกร์/Fri"
        '
        'CheckButton3
        '
        Me.CheckButton3.AllowFocus = False
        Me.CheckButton3.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[False]
        Me.CheckButton3.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold)
        Me.CheckButton3.Appearance.ForeColor = System.Drawing.Color.Orange
        Me.CheckButton3.Appearance.Options.UseFont = True
        Me.CheckButton3.Appearance.Options.UseForeColor = True
        Me.CheckButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CheckButton3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckButton3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckButton3.Location = New System.Drawing.Point(245, 4)
        Me.CheckButton3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton3.Name = "CheckButton3"
        Me.CheckButton3.Size = New System.Drawing.Size(236, 36)
        Me.CheckButton3.TabIndex = 93
        Me.CheckButton3.Text = "จันทร์/Mon"
        '
        'CheckButton5
        '
        Me.CheckButton5.AllowFocus = False
        Me.CheckButton5.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[False]
        Me.CheckButton5.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold)
        Me.CheckButton5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckButton5.Appearance.Options.UseFont = True
        Me.CheckButton5.Appearance.Options.UseForeColor = True
        Me.CheckButton5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CheckButton5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckButton5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckButton5.Location = New System.Drawing.Point(971, 4)
        Me.CheckButton5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton5.Name = "CheckButton5"
        Me.CheckButton5.Size = New System.Drawing.Size(236, 36)
        Me.CheckButton5.TabIndex = 96
        Me.CheckButton5.Text = "พฤหัส/Thu"
        '
        'CheckButton4
        '
        Me.CheckButton4.AllowFocus = False
        Me.CheckButton4.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[False]
        Me.CheckButton4.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold)
        Me.CheckButton4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckButton4.Appearance.Options.UseFont = True
        Me.CheckButton4.Appearance.Options.UseForeColor = True
        Me.CheckButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CheckButton4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckButton4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckButton4.Location = New System.Drawing.Point(487, 4)
        Me.CheckButton4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton4.Name = "CheckButton4"
        Me.CheckButton4.Size = New System.Drawing.Size(236, 36)
        Me.CheckButton4.TabIndex = 94
        Me.CheckButton4.Text = "อังคาร/Tue"
        '
        'CheckButton8
        '
        Me.CheckButton8.AllowFocus = False
        Me.CheckButton8.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[False]
        Me.CheckButton8.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold)
        Me.CheckButton8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckButton8.Appearance.Options.UseFont = True
        Me.CheckButton8.Appearance.Options.UseForeColor = True
        Me.CheckButton8.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CheckButton8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckButton8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckButton8.Location = New System.Drawing.Point(729, 4)
        Me.CheckButton8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton8.Name = "CheckButton8"
        Me.CheckButton8.Size = New System.Drawing.Size(236, 36)
        Me.CheckButton8.TabIndex = 95
        Me.CheckButton8.Text = "พุธ/Wed"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_New_Service, Me.ToolStrip_Open_Mark_AP, Me.BtnHolidayToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(312, 142)
        '
        'Btn_New_Service
        '
        Me.Btn_New_Service.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_New_Service.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_New_Service.Image = CType(resources.GetObject("Btn_New_Service.Image"), System.Drawing.Image)
        Me.Btn_New_Service.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_New_Service.Name = "Btn_New_Service"
        Me.Btn_New_Service.Size = New System.Drawing.Size(311, 46)
        Me.Btn_New_Service.Text = "New เปิดใบแจ้งซ่อม"
        '
        'ToolStrip_Open_Mark_AP
        '
        Me.ToolStrip_Open_Mark_AP.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip_Open_Mark_AP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip_Open_Mark_AP.Image = CType(resources.GetObject("ToolStrip_Open_Mark_AP.Image"), System.Drawing.Image)
        Me.ToolStrip_Open_Mark_AP.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStrip_Open_Mark_AP.Name = "ToolStrip_Open_Mark_AP"
        Me.ToolStrip_Open_Mark_AP.Size = New System.Drawing.Size(311, 46)
        Me.ToolStrip_Open_Mark_AP.Text = "New สร้างการนัดหมายลูกค้า-คนขับ"
        '
        'BtnHolidayToolStripMenuItem
        '
        Me.BtnHolidayToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnHolidayToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnHolidayToolStripMenuItem.Image = CType(resources.GetObject("BtnHolidayToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BtnHolidayToolStripMenuItem.Name = "BtnHolidayToolStripMenuItem"
        Me.BtnHolidayToolStripMenuItem.Size = New System.Drawing.Size(311, 46)
        Me.BtnHolidayToolStripMenuItem.Text = "บันทึกวันสำคัญหรือวันหยุด"
        '
        'Lbl_Total_QTY
        '
        Me.Lbl_Total_QTY.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Total_QTY.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Total_QTY.Appearance.Options.UseFont = True
        Me.Lbl_Total_QTY.Appearance.Options.UseForeColor = True
        Me.Lbl_Total_QTY.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.Lbl_Total_QTY.Location = New System.Drawing.Point(468, 18)
        Me.Lbl_Total_QTY.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Total_QTY.Name = "Lbl_Total_QTY"
        Me.Lbl_Total_QTY.Size = New System.Drawing.Size(12, 23)
        Me.Lbl_Total_QTY.TabIndex = 82
        Me.Lbl_Total_QTY.Text = "0"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Location = New System.Drawing.Point(325, 23)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(66, 16)
        Me.LabelControl11.TabIndex = 81
        Me.LabelControl11.Text = "รวมนัดหมาย"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Lbl_Model)
        Me.PanelControl1.Controls.Add(Me.LabelControl7)
        Me.PanelControl1.Controls.Add(Me.Btn_Today)
        Me.PanelControl1.Controls.Add(Me.Lbl_Total_QTY)
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.Btn_Next_Month)
        Me.PanelControl1.Controls.Add(Me.Btn_Back_Month)
        Me.PanelControl1.Controls.Add(Me.lblMonthAndYear)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1702, 63)
        Me.PanelControl1.TabIndex = 30
        '
        'Lbl_Model
        '
        Me.Lbl_Model.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Model.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Model.ForeColor = System.Drawing.Color.Crimson
        Me.Lbl_Model.Location = New System.Drawing.Point(14, 11)
        Me.Lbl_Model.Name = "Lbl_Model"
        Me.Lbl_Model.Size = New System.Drawing.Size(304, 39)
        Me.Lbl_Model.TabIndex = 95
        Me.Lbl_Model.Text = "ตารางนัดหมาย"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(528, 23)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(16, 16)
        Me.LabelControl7.TabIndex = 94
        Me.LabelControl7.Text = "คัน"
        '
        'Btn_Today
        '
        Me.Btn_Today.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Today.Appearance.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Today.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Today.Appearance.Options.UseFont = True
        Me.Btn_Today.Appearance.Options.UseForeColor = True
        Me.Btn_Today.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Today.ImageOptions.Image = CType(resources.GetObject("Btn_Today.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Today.Location = New System.Drawing.Point(1337, 9)
        Me.Btn_Today.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Today.Name = "Btn_Today"
        Me.Btn_Today.Size = New System.Drawing.Size(160, 46)
        Me.Btn_Today.TabIndex = 92
        Me.Btn_Today.Text = "ปัจจุบัน"
        Me.Btn_Today.ToolTip = "คลิกปุ่มเพื่อเลื่อนดูเดือนปัจจุบัน หรือลูกศร เพื่อเปิดหน้าต่างจัดการนัดหมายลูกค" &
    "้า"
        '
        'Btn_Next_Month
        '
        Me.Btn_Next_Month.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Next_Month.Appearance.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Next_Month.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Next_Month.Appearance.Options.UseFont = True
        Me.Btn_Next_Month.Appearance.Options.UseForeColor = True
        Me.Btn_Next_Month.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Next_Month.ImageOptions.Image = CType(resources.GetObject("Btn_Next_Month.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Next_Month.Location = New System.Drawing.Point(1515, 7)
        Me.Btn_Next_Month.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Next_Month.Name = "Btn_Next_Month"
        Me.Btn_Next_Month.Size = New System.Drawing.Size(140, 46)
        Me.Btn_Next_Month.TabIndex = 57
        Me.Btn_Next_Month.Text = "ถัดไป"
        '
        'Btn_Back_Month
        '
        Me.Btn_Back_Month.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Back_Month.Appearance.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Back_Month.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Back_Month.Appearance.Options.UseFont = True
        Me.Btn_Back_Month.Appearance.Options.UseForeColor = True
        Me.Btn_Back_Month.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Back_Month.ImageOptions.Image = CType(resources.GetObject("Btn_Back_Month.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Back_Month.Location = New System.Drawing.Point(1169, 9)
        Me.Btn_Back_Month.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Back_Month.Name = "Btn_Back_Month"
        Me.Btn_Back_Month.Size = New System.Drawing.Size(140, 46)
        Me.Btn_Back_Month.TabIndex = 58
        Me.Btn_Back_Month.Text = "ก่อนหน้า"
        '
        'frm_Make_an_appointment_Day
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1702, 822)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frm_Make_an_appointment_Day.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_Make_an_appointment_Day"
        Me.Text = "ปฎิทินนัดหมาย"
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.TableLayoutPanel3_Week.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ToolStrip_Open_Mark_AP As ToolStripMenuItem
    Friend WithEvents Btn_Today As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents lblMonthAndYear As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Btn_Back_Month As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Lbl_Total_QTY As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_Next_Month As DevExpress.XtraEditors.CheckButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Model As Label
    Friend WithEvents BtnHolidayToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Btn_New_Service As ToolStripMenuItem
    Friend WithEvents TableLayoutPanel3_Week As TableLayoutPanel
    Friend WithEvents CheckButton7 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton6 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton3 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton5 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton4 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton8 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
End Class
