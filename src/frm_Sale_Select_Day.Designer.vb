<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Sale_Select_Day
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Sale_Select_Day))
        Me.lblMonthAndYear = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Today = New DevExpress.XtraEditors.DropDownButton()
        Me.Btn_Next_Month = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Back_Month = New DevExpress.XtraEditors.CheckButton()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_New_Sale = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Sale_List = New System.Windows.Forms.ToolStripMenuItem()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl11 = New DevExpress.XtraEditors.PanelControl()
        Me.txt_Ton = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl()
        Me.txt_Total_Cas = New System.Windows.Forms.TextBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.txt_Total_Cradit2 = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.txt_Cradit1 = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.txt_Total_Sale = New System.Windows.Forms.TextBox()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.CheckButton7 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton6 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton3 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton5 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton4 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton8 = New DevExpress.XtraEditors.CheckButton()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_MenuStrip2_1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_MenuStrip2_2 = New System.Windows.Forms.ToolStripMenuItem()
        CheckButton2 = New DevExpress.XtraEditors.CheckButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl11.SuspendLayout()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl10.SuspendLayout()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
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
        CheckButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        CheckButton2.CausesValidation = False
        CheckButton2.Cursor = System.Windows.Forms.Cursors.Arrow
        CheckButton2.Dock = System.Windows.Forms.DockStyle.Fill
        CheckButton2.Location = New System.Drawing.Point(3, 4)
        CheckButton2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        CheckButton2.Name = "CheckButton2"
        CheckButton2.Size = New System.Drawing.Size(120, 36)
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
        Me.lblMonthAndYear.Location = New System.Drawing.Point(605, 4)
        Me.lblMonthAndYear.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblMonthAndYear.Name = "lblMonthAndYear"
        Me.lblMonthAndYear.Size = New System.Drawing.Size(86, 33)
        Me.lblMonthAndYear.TabIndex = 70
        Me.lblMonthAndYear.Text = "Month"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.TableLayoutPanel1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1356, 50)
        Me.PanelControl1.TabIndex = 24
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.56361!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.99597!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.23569!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.06114!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.83936!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.2279!))
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl7, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Btn_Today, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblMonthAndYear, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Btn_Next_Month, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Btn_Back_Month, 3, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(2, 2)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1352, 46)
        Me.TableLayoutPanel1.TabIndex = 93
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(457, 4)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(147, 33)
        Me.LabelControl7.TabIndex = 93
        Me.LabelControl7.Text = "ประจำเดือน "
        '
        'Btn_Today
        '
        Me.Btn_Today.Appearance.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Today.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Today.Appearance.Options.UseFont = True
        Me.Btn_Today.Appearance.Options.UseForeColor = True
        Me.Btn_Today.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Today.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Today.ImageOptions.Image = CType(resources.GetObject("Btn_Today.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Today.Location = New System.Drawing.Point(1068, 4)
        Me.Btn_Today.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Today.Name = "Btn_Today"
        Me.Btn_Today.Size = New System.Drawing.Size(140, 38)
        Me.Btn_Today.TabIndex = 92
        Me.Btn_Today.Text = "ปัจจุบัน"
        Me.Btn_Today.ToolTip = "คลิกปุ่มเพื่อเลื่อนดูเดือนปัจจุบัน หรือลูกศร เพื่อเปิดหน้าต่าง ขาย-บริการ"
        '
        'Btn_Next_Month
        '
        Me.Btn_Next_Month.Appearance.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Next_Month.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Next_Month.Appearance.Options.UseFont = True
        Me.Btn_Next_Month.Appearance.Options.UseForeColor = True
        Me.Btn_Next_Month.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Next_Month.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Next_Month.ImageOptions.Image = CType(resources.GetObject("Btn_Next_Month.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Next_Month.Location = New System.Drawing.Point(1214, 4)
        Me.Btn_Next_Month.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Next_Month.Name = "Btn_Next_Month"
        Me.Btn_Next_Month.Size = New System.Drawing.Size(135, 38)
        Me.Btn_Next_Month.TabIndex = 57
        Me.Btn_Next_Month.Text = "ถัดไป"
        '
        'Btn_Back_Month
        '
        Me.Btn_Back_Month.Appearance.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Back_Month.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Back_Month.Appearance.Options.UseFont = True
        Me.Btn_Back_Month.Appearance.Options.UseForeColor = True
        Me.Btn_Back_Month.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Back_Month.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Back_Month.ImageOptions.Image = CType(resources.GetObject("Btn_Back_Month.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Back_Month.Location = New System.Drawing.Point(932, 4)
        Me.Btn_Back_Month.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Back_Month.Name = "Btn_Back_Month"
        Me.Btn_Back_Month.Size = New System.Drawing.Size(130, 38)
        Me.Btn_Back_Month.TabIndex = 58
        Me.Btn_Back_Month.Text = "ก่อนหน้า"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_New_Sale, Me.Btn_Sale_List})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(247, 80)
        '
        'Btn_New_Sale
        '
        Me.Btn_New_Sale.Font = New System.Drawing.Font("JasmineUPC", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_New_Sale.ForeColor = System.Drawing.Color.Blue
        Me.Btn_New_Sale.Image = My.Resources.Resources.sale_32
        Me.Btn_New_Sale.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_New_Sale.Name = "Btn_New_Sale"
        Me.Btn_New_Sale.Size = New System.Drawing.Size(246, 38)
        Me.Btn_New_Sale.Text = "1. เปิดบิล ขาย-บริการ"
        '
        'Btn_Sale_List
        '
        Me.Btn_Sale_List.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Sale_List.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Sale_List.Image = My.Resources.Resources.listbullets_32x32
        Me.Btn_Sale_List.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Sale_List.Name = "Btn_Sale_List"
        Me.Btn_Sale_List.Size = New System.Drawing.Size(246, 38)
        Me.Btn_Sale_List.Text = "2. รายการบิลเอกสาร"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.PanelControl3, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 50)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 686.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(470, 686)
        Me.TableLayoutPanel2.TabIndex = 197
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GroupControl2)
        Me.PanelControl3.Controls.Add(Me.GroupControl1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(3, 2)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(464, 682)
        Me.PanelControl3.TabIndex = 93
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Maroon
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl2.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl2.Controls.Add(Me.ListView1)
        Me.GroupControl2.Controls.Add(Me.PanelControl2)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(2, 186)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(460, 494)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "2. รวมยอดตามรายชื่อลูกค้า"
        '
        'ListView1
        '
        Me.ListView1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView1.AllowColumnReorder = True
        Me.ListView1.AllowDrop = True
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9})
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(2, 31)
        Me.ListView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(456, 451)
        Me.ListView1.TabIndex = 97
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "*"
        Me.ColumnHeader3.Width = 30
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "รหัส"
        Me.ColumnHeader1.Width = 0
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "   ชื่อลูกค้า"
        Me.ColumnHeader2.Width = 180
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "สถานะ"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 100
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "  รวมยอดขาย"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader5.Width = 120
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "รวมค้างชำระ"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader6.Width = 120
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "รวมชำระเครดิต"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader7.Width = 120
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "รวมชำระเงินสด"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader8.Width = 120
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "รวมเงินทอน"
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader9.Width = 120
        '
        'PanelControl2
        '
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(2, 482)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(456, 10)
        Me.PanelControl2.TabIndex = 104
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Maroon
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl1.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl1.Controls.Add(Me.PanelControl4)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(460, 184)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "1. รวมยอดประจำ-เดือน"
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.PanelControl11)
        Me.PanelControl4.Controls.Add(Me.PanelControl10)
        Me.PanelControl4.Controls.Add(Me.PanelControl7)
        Me.PanelControl4.Controls.Add(Me.PanelControl5)
        Me.PanelControl4.Controls.Add(Me.PanelControl6)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(2, 24)
        Me.PanelControl4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(456, 158)
        Me.PanelControl4.TabIndex = 99
        '
        'PanelControl11
        '
        Me.PanelControl11.Controls.Add(Me.txt_Ton)
        Me.PanelControl11.Controls.Add(Me.LabelControl4)
        Me.PanelControl11.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl11.Location = New System.Drawing.Point(2, 124)
        Me.PanelControl11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(452, 30)
        Me.PanelControl11.TabIndex = 103
        '
        'txt_Ton
        '
        Me.txt_Ton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_Ton.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_Ton.Font = New System.Drawing.Font("Tahoma", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Ton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txt_Ton.Location = New System.Drawing.Point(145, 5)
        Me.txt_Ton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txt_Ton.Name = "txt_Ton"
        Me.txt_Ton.Size = New System.Drawing.Size(303, 23)
        Me.txt_Ton.TabIndex = 72
        Me.txt_Ton.Text = " 0.00"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl4.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(68, 27)
        Me.LabelControl4.TabIndex = 73
        Me.LabelControl4.Text = " เงินทอน"
        '
        'PanelControl10
        '
        Me.PanelControl10.Controls.Add(Me.txt_Total_Cas)
        Me.PanelControl10.Controls.Add(Me.LabelControl6)
        Me.PanelControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl10.Location = New System.Drawing.Point(2, 93)
        Me.PanelControl10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(452, 31)
        Me.PanelControl10.TabIndex = 102
        '
        'txt_Total_Cas
        '
        Me.txt_Total_Cas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_Total_Cas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_Total_Cas.Font = New System.Drawing.Font("Tahoma", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Total_Cas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_Total_Cas.Location = New System.Drawing.Point(145, 5)
        Me.txt_Total_Cas.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txt_Total_Cas.Name = "txt_Total_Cas"
        Me.txt_Total_Cas.Size = New System.Drawing.Size(303, 23)
        Me.txt_Total_Cas.TabIndex = 72
        Me.txt_Total_Cas.Text = " 0.00"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl6.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(94, 27)
        Me.LabelControl6.TabIndex = 73
        Me.LabelControl6.Text = " ชำระเงินสด"
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.txt_Total_Cradit2)
        Me.PanelControl7.Controls.Add(Me.LabelControl3)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl7.Location = New System.Drawing.Point(2, 62)
        Me.PanelControl7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(452, 31)
        Me.PanelControl7.TabIndex = 98
        '
        'txt_Total_Cradit2
        '
        Me.txt_Total_Cradit2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_Total_Cradit2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_Total_Cradit2.Font = New System.Drawing.Font("Tahoma", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Total_Cradit2.ForeColor = System.Drawing.Color.Orange
        Me.txt_Total_Cradit2.Location = New System.Drawing.Point(145, 5)
        Me.txt_Total_Cradit2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txt_Total_Cradit2.Name = "txt_Total_Cradit2"
        Me.txt_Total_Cradit2.Size = New System.Drawing.Size(303, 23)
        Me.txt_Total_Cradit2.TabIndex = 72
        Me.txt_Total_Cradit2.Text = " 0.00"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl3.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(95, 27)
        Me.LabelControl3.TabIndex = 73
        Me.LabelControl3.Text = " ชำระเครดิต"
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.txt_Cradit1)
        Me.PanelControl5.Controls.Add(Me.LabelControl2)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(2, 32)
        Me.PanelControl5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(452, 30)
        Me.PanelControl5.TabIndex = 97
        '
        'txt_Cradit1
        '
        Me.txt_Cradit1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_Cradit1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_Cradit1.Font = New System.Drawing.Font("Tahoma", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cradit1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txt_Cradit1.Location = New System.Drawing.Point(145, 5)
        Me.txt_Cradit1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txt_Cradit1.Name = "txt_Cradit1"
        Me.txt_Cradit1.Size = New System.Drawing.Size(305, 23)
        Me.txt_Cradit1.TabIndex = 72
        Me.txt_Cradit1.Text = " 0.00"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl2.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(74, 27)
        Me.LabelControl2.TabIndex = 73
        Me.LabelControl2.Text = " ค้างชำระ"
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.txt_Total_Sale)
        Me.PanelControl6.Controls.Add(Me.LabelControl13)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl6.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(452, 30)
        Me.PanelControl6.TabIndex = 96
        '
        'txt_Total_Sale
        '
        Me.txt_Total_Sale.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_Total_Sale.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_Total_Sale.Font = New System.Drawing.Font("Tahoma", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Total_Sale.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_Total_Sale.Location = New System.Drawing.Point(145, 4)
        Me.txt_Total_Sale.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txt_Total_Sale.Name = "txt_Total_Sale"
        Me.txt_Total_Sale.Size = New System.Drawing.Size(307, 23)
        Me.txt_Total_Sale.TabIndex = 0
        Me.txt_Total_Sale.Text = " 0.00"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl13.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(70, 27)
        Me.LabelControl13.TabIndex = 71
        Me.LabelControl13.Text = " ยอดขาย"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel3.ColumnCount = 7
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel3.Controls.Add(Me.CheckButton7, 6, 0)
        Me.TableLayoutPanel3.Controls.Add(CheckButton2, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.CheckButton6, 5, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.CheckButton3, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.CheckButton5, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.CheckButton4, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.CheckButton8, 3, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(470, 50)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(886, 44)
        Me.TableLayoutPanel3.TabIndex = 198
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
        Me.CheckButton7.Location = New System.Drawing.Point(759, 4)
        Me.CheckButton7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton7.Name = "CheckButton7"
        Me.CheckButton7.Size = New System.Drawing.Size(124, 36)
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
        Me.CheckButton6.Location = New System.Drawing.Point(633, 4)
        Me.CheckButton6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton6.Name = "CheckButton6"
        Me.CheckButton6.Size = New System.Drawing.Size(120, 36)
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
        Me.CheckButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CheckButton3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckButton3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckButton3.Location = New System.Drawing.Point(129, 4)
        Me.CheckButton3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton3.Name = "CheckButton3"
        Me.CheckButton3.Size = New System.Drawing.Size(120, 36)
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
        Me.CheckButton5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CheckButton5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckButton5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckButton5.Location = New System.Drawing.Point(507, 4)
        Me.CheckButton5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton5.Name = "CheckButton5"
        Me.CheckButton5.Size = New System.Drawing.Size(120, 36)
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
        Me.CheckButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CheckButton4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckButton4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckButton4.Location = New System.Drawing.Point(255, 4)
        Me.CheckButton4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton4.Name = "CheckButton4"
        Me.CheckButton4.Size = New System.Drawing.Size(120, 36)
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
        Me.CheckButton8.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CheckButton8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckButton8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckButton8.Location = New System.Drawing.Point(381, 4)
        Me.CheckButton8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton8.Name = "CheckButton8"
        Me.CheckButton8.Size = New System.Drawing.Size(120, 36)
        Me.CheckButton8.TabIndex = 95
        Me.CheckButton8.Text = "พุธ/Wed"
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
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(476, 94)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 6
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(880, 642)
        Me.TableLayoutPanel4.TabIndex = 199
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Location = New System.Drawing.Point(470, 94)
        Me.SplitterControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(6, 642)
        Me.SplitterControl1.TabIndex = 200
        Me.SplitterControl1.TabStop = False
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_MenuStrip2_1, Me.Btn_MenuStrip2_2})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(247, 80)
        '
        'Btn_MenuStrip2_1
        '
        Me.Btn_MenuStrip2_1.Font = New System.Drawing.Font("JasmineUPC", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_MenuStrip2_1.ForeColor = System.Drawing.Color.Blue
        Me.Btn_MenuStrip2_1.Image = My.Resources.Resources.sale_32
        Me.Btn_MenuStrip2_1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_MenuStrip2_1.Name = "Btn_MenuStrip2_1"
        Me.Btn_MenuStrip2_1.Size = New System.Drawing.Size(246, 38)
        Me.Btn_MenuStrip2_1.Text = "1. เปิดบิล ขาย-บริการ"
        '
        'Btn_MenuStrip2_2
        '
        Me.Btn_MenuStrip2_2.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_MenuStrip2_2.ForeColor = System.Drawing.Color.Blue
        Me.Btn_MenuStrip2_2.Image = My.Resources.Resources.listbullets_32x32
        Me.Btn_MenuStrip2_2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_MenuStrip2_2.Name = "Btn_MenuStrip2_2"
        Me.Btn_MenuStrip2_2.Size = New System.Drawing.Size(246, 38)
        Me.Btn_MenuStrip2_2.Text = "2. รายการบิลเอกสาร"
        '
        'frm_Sale_Select_Day
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1356, 736)
        Me.Controls.Add(Me.TableLayoutPanel4)
        Me.Controls.Add(Me.SplitterControl1)
        Me.Controls.Add(Me.TableLayoutPanel3)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frm_Sale_Select_Day.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_Sale_Select_Day"
        Me.Text = "ปฏิทินวันขาย"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl11.ResumeLayout(False)
        Me.PanelControl11.PerformLayout()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl10.ResumeLayout(False)
        Me.PanelControl10.PerformLayout()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        Me.PanelControl7.PerformLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.PanelControl5.PerformLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        Me.PanelControl6.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblMonthAndYear As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_Next_Month As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Btn_Back_Month As DevExpress.XtraEditors.CheckButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Btn_Today As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Btn_New_Sale As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Btn_Sale_List As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl11 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txt_Ton As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl10 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txt_Total_Cas As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txt_Total_Cradit2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txt_Cradit1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txt_Total_Sale As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CheckButton7 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton6 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton3 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton5 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton4 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton8 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Btn_MenuStrip2_1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Btn_MenuStrip2_2 As System.Windows.Forms.ToolStripMenuItem
End Class
