<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_Calendar_Follo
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
        Dim CheckButton1 As DevExpress.XtraEditors.CheckButton
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Calendar_Follo))
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Btn_Next_Month = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Today = New DevExpress.XtraEditors.DropDownButton()
        Me.Btn_Back_Month = New DevExpress.XtraEditors.CheckButton()
        Me.lblMonthAndYear = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.Lbl_IR_ID = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_interested_Name = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.CheckButton7 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton6 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton2 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton5 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton3 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton4 = New DevExpress.XtraEditors.CheckButton()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Open_Vacation_ad = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Delete_List = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CheckButton1
        '
        CheckButton1.AllowFocus = False
        CheckButton1.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[False]
        CheckButton1.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckButton1.Appearance.ForeColor = System.Drawing.Color.Red
        CheckButton1.Appearance.Options.UseFont = True
        CheckButton1.Appearance.Options.UseForeColor = True
        CheckButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        CheckButton1.CausesValidation = False
        CheckButton1.Cursor = System.Windows.Forms.Cursors.Arrow
        CheckButton1.Dock = System.Windows.Forms.DockStyle.Fill
        CheckButton1.Location = New System.Drawing.Point(3, 3)
        CheckButton1.Name = "CheckButton1"
        CheckButton1.Size = New System.Drawing.Size(179, 27)
        CheckButton1.TabIndex = 92
        CheckButton1.TabStop = False
        CheckButton1.Text = "อาทิตย์/Sun"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel3.ColumnCount = 7
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 44.63617!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.33522!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.17355!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.194113!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.73986!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.841687!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Btn_Next_Month, 5, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Btn_Today, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Btn_Back_Month, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblMonthAndYear, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.PanelControl2, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1298, 43)
        Me.TableLayoutPanel3.TabIndex = 29
        '
        'Btn_Next_Month
        '
        Me.Btn_Next_Month.Appearance.Font = New System.Drawing.Font("JasmineUPC", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Next_Month.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Next_Month.Appearance.Options.UseFont = True
        Me.Btn_Next_Month.Appearance.Options.UseForeColor = True
        Me.Btn_Next_Month.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Next_Month.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Next_Month.ImageOptions.Image = CType(resources.GetObject("Btn_Next_Month.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Next_Month.Location = New System.Drawing.Point(1155, 3)
        Me.Btn_Next_Month.Name = "Btn_Next_Month"
        Me.Btn_Next_Month.Size = New System.Drawing.Size(78, 37)
        Me.Btn_Next_Month.TabIndex = 57
        Me.Btn_Next_Month.Text = "ถัดไป"
        Me.Btn_Next_Month.ToolTip = "เดือนถัดไป"
        '
        'Btn_Today
        '
        Me.Btn_Today.Appearance.Font = New System.Drawing.Font("JasmineUPC", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Today.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Today.Appearance.Options.UseFont = True
        Me.Btn_Today.Appearance.Options.UseForeColor = True
        Me.Btn_Today.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Today.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Today.ImageOptions.Image = CType(resources.GetObject("Btn_Today.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Today.Location = New System.Drawing.Point(1022, 3)
        Me.Btn_Today.Name = "Btn_Today"
        Me.Btn_Today.Size = New System.Drawing.Size(127, 37)
        Me.Btn_Today.TabIndex = 90
        Me.Btn_Today.Text = "ปัจจุบัน"
        Me.Btn_Today.ToolTip = "เดือนปัจจุบัน"
        '
        'Btn_Back_Month
        '
        Me.Btn_Back_Month.Appearance.Font = New System.Drawing.Font("JasmineUPC", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Btn_Back_Month.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Back_Month.Appearance.Options.UseFont = True
        Me.Btn_Back_Month.Appearance.Options.UseForeColor = True
        Me.Btn_Back_Month.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Back_Month.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Back_Month.ImageOptions.Image = CType(resources.GetObject("Btn_Back_Month.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Back_Month.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.Btn_Back_Month.Location = New System.Drawing.Point(921, 3)
        Me.Btn_Back_Month.Name = "Btn_Back_Month"
        Me.Btn_Back_Month.Size = New System.Drawing.Size(95, 37)
        Me.Btn_Back_Month.TabIndex = 58
        Me.Btn_Back_Month.Text = "ก่อนหน้า"
        Me.Btn_Back_Month.ToolTip = "เดือนก่อนหน้า"
        '
        'lblMonthAndYear
        '
        Me.lblMonthAndYear.Appearance.Font = New System.Drawing.Font("JasmineUPC", 25.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonthAndYear.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblMonthAndYear.Appearance.Options.UseFont = True
        Me.lblMonthAndYear.Appearance.Options.UseForeColor = True
        Me.lblMonthAndYear.Location = New System.Drawing.Point(684, 3)
        Me.lblMonthAndYear.Name = "lblMonthAndYear"
        Me.lblMonthAndYear.Size = New System.Drawing.Size(66, 38)
        Me.lblMonthAndYear.TabIndex = 70
        Me.lblMonthAndYear.Text = "Month"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.Lbl_IR_ID)
        Me.PanelControl2.Controls.Add(Me.Lbl_interested_Name)
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(547, 37)
        Me.PanelControl2.TabIndex = 92
        '
        'Lbl_IR_ID
        '
        Me.Lbl_IR_ID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_IR_ID.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Lbl_IR_ID.Appearance.Options.UseFont = True
        Me.Lbl_IR_ID.Appearance.Options.UseForeColor = True
        Me.Lbl_IR_ID.Location = New System.Drawing.Point(518, 12)
        Me.Lbl_IR_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_IR_ID.Name = "Lbl_IR_ID"
        Me.Lbl_IR_ID.Size = New System.Drawing.Size(31, 16)
        Me.Lbl_IR_ID.TabIndex = 276
        Me.Lbl_IR_ID.Text = "IR_ID"
        '
        'Lbl_interested_Name
        '
        Me.Lbl_interested_Name.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_interested_Name.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_interested_Name.Appearance.Options.UseFont = True
        Me.Lbl_interested_Name.Appearance.Options.UseForeColor = True
        Me.Lbl_interested_Name.Location = New System.Drawing.Point(119, 12)
        Me.Lbl_interested_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_interested_Name.Name = "Lbl_interested_Name"
        Me.Lbl_interested_Name.Size = New System.Drawing.Size(27, 18)
        Me.Lbl_interested_Name.TabIndex = 275
        Me.Lbl_interested_Name.Text = "xxx"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(20, 12)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl2.TabIndex = 274
        Me.LabelControl2.Text = "ชื่อผู้สนใจบ้าน :"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel1.ColumnCount = 7
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.Controls.Add(Me.CheckButton7, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(CheckButton1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckButton6, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckButton2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckButton5, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckButton3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckButton4, 3, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 43)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1298, 33)
        Me.TableLayoutPanel1.TabIndex = 204
        '
        'CheckButton7
        '
        Me.CheckButton7.AllowFocus = False
        Me.CheckButton7.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[False]
        Me.CheckButton7.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold)
        Me.CheckButton7.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton7.Appearance.Options.UseFont = True
        Me.CheckButton7.Appearance.Options.UseForeColor = True
        Me.CheckButton7.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CheckButton7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckButton7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckButton7.Location = New System.Drawing.Point(1113, 3)
        Me.CheckButton7.Name = "CheckButton7"
        Me.CheckButton7.Size = New System.Drawing.Size(182, 27)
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
        Me.CheckButton6.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CheckButton6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckButton6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckButton6.Location = New System.Drawing.Point(928, 3)
        Me.CheckButton6.Name = "CheckButton6"
        Me.CheckButton6.Size = New System.Drawing.Size(179, 27)
        Me.CheckButton6.TabIndex = 97
        Me.CheckButton6.Text = "ศุกร์/Fri"
        '
        'CheckButton2
        '
        Me.CheckButton2.AllowFocus = False
        Me.CheckButton2.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[False]
        Me.CheckButton2.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold)
        Me.CheckButton2.Appearance.ForeColor = System.Drawing.Color.Orange
        Me.CheckButton2.Appearance.Options.UseFont = True
        Me.CheckButton2.Appearance.Options.UseForeColor = True
        Me.CheckButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CheckButton2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckButton2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckButton2.Location = New System.Drawing.Point(188, 3)
        Me.CheckButton2.Name = "CheckButton2"
        Me.CheckButton2.Size = New System.Drawing.Size(179, 27)
        Me.CheckButton2.TabIndex = 93
        Me.CheckButton2.Text = "จันทร์/Mon"
        '
        'CheckButton5
        '
        Me.CheckButton5.AllowFocus = False
        Me.CheckButton5.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[False]
        Me.CheckButton5.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold)
        Me.CheckButton5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckButton5.Appearance.Options.UseFont = True
        Me.CheckButton5.Appearance.Options.UseForeColor = True
        Me.CheckButton5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CheckButton5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckButton5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckButton5.Location = New System.Drawing.Point(743, 3)
        Me.CheckButton5.Name = "CheckButton5"
        Me.CheckButton5.Size = New System.Drawing.Size(179, 27)
        Me.CheckButton5.TabIndex = 96
        Me.CheckButton5.Text = "พฤหัส/Thu"
        '
        'CheckButton3
        '
        Me.CheckButton3.AllowFocus = False
        Me.CheckButton3.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[False]
        Me.CheckButton3.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold)
        Me.CheckButton3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckButton3.Appearance.Options.UseFont = True
        Me.CheckButton3.Appearance.Options.UseForeColor = True
        Me.CheckButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CheckButton3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckButton3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckButton3.Location = New System.Drawing.Point(373, 3)
        Me.CheckButton3.Name = "CheckButton3"
        Me.CheckButton3.Size = New System.Drawing.Size(179, 27)
        Me.CheckButton3.TabIndex = 94
        Me.CheckButton3.Text = "อังคาร/Tue"
        '
        'CheckButton4
        '
        Me.CheckButton4.AllowFocus = False
        Me.CheckButton4.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[False]
        Me.CheckButton4.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold)
        Me.CheckButton4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CheckButton4.Appearance.Options.UseFont = True
        Me.CheckButton4.Appearance.Options.UseForeColor = True
        Me.CheckButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CheckButton4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckButton4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckButton4.Location = New System.Drawing.Point(558, 3)
        Me.CheckButton4.Name = "CheckButton4"
        Me.CheckButton4.Size = New System.Drawing.Size(179, 27)
        Me.CheckButton4.TabIndex = 95
        Me.CheckButton4.Text = "พุธ/Wed"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AllowDrop = True
        Me.TableLayoutPanel2.AutoScroll = True
        Me.TableLayoutPanel2.ColumnCount = 7
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 76)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 6
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1298, 647)
        Me.TableLayoutPanel2.TabIndex = 205
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Open_Vacation_ad, Me.Btn_Delete_List})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(240, 80)
        '
        'Btn_Open_Vacation_ad
        '
        Me.Btn_Open_Vacation_ad.AutoToolTip = True
        Me.Btn_Open_Vacation_ad.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Open_Vacation_ad.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Open_Vacation_ad.Image = My.Resources.Resources.newgroup_32x32
        Me.Btn_Open_Vacation_ad.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Open_Vacation_ad.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Open_Vacation_ad.Name = "Btn_Open_Vacation_ad"
        Me.Btn_Open_Vacation_ad.Size = New System.Drawing.Size(239, 38)
        Me.Btn_Open_Vacation_ad.Text = "1. บันทึกแผนการติดตาม"
        '
        'Btn_Delete_List
        '
        Me.Btn_Delete_List.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Delete_List.ForeColor = System.Drawing.Color.Red
        Me.Btn_Delete_List.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Delete_List.Name = "Btn_Delete_List"
        Me.Btn_Delete_List.Size = New System.Drawing.Size(239, 38)
        Me.Btn_Delete_List.Text = "2. xxx"
        Me.Btn_Delete_List.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'frm_Calendar_Follo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1298, 723)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.TableLayoutPanel3)
        Me.Name = "frm_Calendar_Follo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ปฏิทินการติดตามผู้สนใจ"
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents Btn_Next_Month As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Btn_Today As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents Btn_Back_Month As DevExpress.XtraEditors.CheckButton
    Friend WithEvents lblMonthAndYear As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents CheckButton7 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton6 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton2 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton5 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton3 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton4 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Btn_Open_Vacation_ad As ToolStripMenuItem
    Friend WithEvents Btn_Delete_List As ToolStripMenuItem
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Lbl_interested_Name As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_IR_ID As DevExpress.XtraEditors.LabelControl
End Class
