<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Calendar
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
        Dim CheckButton1 As DevExpress.XtraEditors.CheckButton
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Calendar))
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Btn_Next_Month = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Today = New DevExpress.XtraEditors.DropDownButton()
        Me.Btn_Back_Month = New DevExpress.XtraEditors.CheckButton()
        Me.lblMonthAndYear = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Txt_Total_Money = New System.Windows.Forms.TextBox()
        Me.Txt_Total_pay = New System.Windows.Forms.TextBox()
        Me.Txt_Total_RCV = New System.Windows.Forms.TextBox()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.CheckButton7 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton6 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton2 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton5 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton3 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton4 = New DevExpress.XtraEditors.CheckButton()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadialMenu1 = New DevExpress.XtraBars.Ribbon.RadialMenu(Me.components)
        Me.BarButtonItem1_Rcv = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2_Pay = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3_Bil = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.PanelControl3,System.ComponentModel.ISupportInitialize).BeginInit
        Me.PanelControl3.SuspendLayout
        CType(Me.GroupControl3,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupControl3.SuspendLayout
        CType(Me.GroupControl2,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupControl2.SuspendLayout
        CType(Me.GroupControl1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupControl1.SuspendLayout
        Me.TableLayoutPanel1.SuspendLayout
        CType(Me.RadialMenu1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.BarManager1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PopupMenu1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'CheckButton1
        '
        CheckButton1.AllowFocus = false
        CheckButton1.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[False]
        CheckButton1.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckButton1.Appearance.ForeColor = System.Drawing.Color.Red
        CheckButton1.Appearance.Options.UseFont = true
        CheckButton1.Appearance.Options.UseForeColor = true
        CheckButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        CheckButton1.CausesValidation = false
        CheckButton1.Cursor = System.Windows.Forms.Cursors.Arrow
        CheckButton1.Dock = System.Windows.Forms.DockStyle.Fill
        CheckButton1.Location = New System.Drawing.Point(3, 3)
        CheckButton1.Name = "CheckButton1"
        CheckButton1.Size = New System.Drawing.Size(117, 27)
        CheckButton1.TabIndex = 92
        CheckButton1.TabStop = false
        CheckButton1.Text = "อาทิตย์/Sun"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel3.ColumnCount = 8
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.58948!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.13738!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.6697!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 32.0746!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.30692!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.22192!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 131!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 134!))
        Me.TableLayoutPanel3.Controls.Add(Me.Btn_Next_Month, 6, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Btn_Today, 5, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Btn_Back_Month, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblMonthAndYear, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelControl5, 2, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1258, 43)
        Me.TableLayoutPanel3.TabIndex = 26
        '
        'Btn_Next_Month
        '
        Me.Btn_Next_Month.Appearance.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Next_Month.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Next_Month.Appearance.Options.UseFont = true
        Me.Btn_Next_Month.Appearance.Options.UseForeColor = true
        Me.Btn_Next_Month.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Next_Month.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Next_Month.ImageOptions.Image = CType(resources.GetObject("Btn_Next_Month.ImageOptions.Image"),System.Drawing.Image)
        Me.Btn_Next_Month.Location = New System.Drawing.Point(993, 3)
        Me.Btn_Next_Month.Name = "Btn_Next_Month"
        Me.Btn_Next_Month.Size = New System.Drawing.Size(125, 37)
        Me.Btn_Next_Month.TabIndex = 57
        Me.Btn_Next_Month.Text = "ถัดไป"
        Me.Btn_Next_Month.ToolTip = "คลิกปุ่มเพื่อเลื่อนดูเดือนถัดไป"
        '
        'Btn_Today
        '
        Me.Btn_Today.Appearance.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Today.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Today.Appearance.Options.UseFont = true
        Me.Btn_Today.Appearance.Options.UseForeColor = true
        Me.Btn_Today.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Today.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Today.ImageOptions.Image = CType(resources.GetObject("Btn_Today.ImageOptions.Image"),System.Drawing.Image)
        Me.Btn_Today.Location = New System.Drawing.Point(872, 3)
        Me.Btn_Today.Name = "Btn_Today"
        Me.Btn_Today.Size = New System.Drawing.Size(115, 37)
        Me.Btn_Today.TabIndex = 90
        Me.Btn_Today.Text = "ปัจจุบัน"
        Me.Btn_Today.ToolTip = "คลิกปุ่มเพื่อเลื่อนดูเดือนปัจจุบัน หรือลูกศร เพื่อเปิดหน้าต่างบันทึกรายรับ - รา"& _ 
    "ยจ่าย"
        '
        'Btn_Back_Month
        '
        Me.Btn_Back_Month.Appearance.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Btn_Back_Month.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Back_Month.Appearance.Options.UseFont = true
        Me.Btn_Back_Month.Appearance.Options.UseForeColor = true
        Me.Btn_Back_Month.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Back_Month.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Btn_Back_Month.ImageOptions.Image = CType(resources.GetObject("Btn_Back_Month.ImageOptions.Image"),System.Drawing.Image)
        Me.Btn_Back_Month.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.Btn_Back_Month.Location = New System.Drawing.Point(760, 3)
        Me.Btn_Back_Month.Name = "Btn_Back_Month"
        Me.Btn_Back_Month.Size = New System.Drawing.Size(106, 37)
        Me.Btn_Back_Month.TabIndex = 58
        Me.Btn_Back_Month.Text = "ก่อนหน้า"
        Me.Btn_Back_Month.ToolTip = "คลิกปุ่มเพื่อเลื่อนดูเดือนก่อนหน้า"
        '
        'lblMonthAndYear
        '
        Me.lblMonthAndYear.Appearance.Font = New System.Drawing.Font("JasmineUPC", 25.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonthAndYear.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblMonthAndYear.Appearance.Options.UseFont = true
        Me.lblMonthAndYear.Appearance.Options.UseForeColor = true
        Me.lblMonthAndYear.Location = New System.Drawing.Point(442, 3)
        Me.lblMonthAndYear.Name = "lblMonthAndYear"
        Me.lblMonthAndYear.Size = New System.Drawing.Size(66, 38)
        Me.lblMonthAndYear.TabIndex = 70
        Me.lblMonthAndYear.Text = "Month"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("JasmineUPC", 24!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl5.Appearance.Options.UseFont = true
        Me.LabelControl5.Appearance.Options.UseForeColor = true
        Me.LabelControl5.Location = New System.Drawing.Point(327, 3)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(121, 37)
        Me.LabelControl5.TabIndex = 91
        Me.LabelControl5.Text = "ประจำเดือน"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.TableLayoutPanel5.Controls.Add(Me.PanelControl3, 0, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 43)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 602!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(387, 602)
        Me.TableLayoutPanel5.TabIndex = 197
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GroupControl3)
        Me.PanelControl3.Controls.Add(Me.GroupControl2)
        Me.PanelControl3.Controls.Add(Me.GroupControl1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(3, 2)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(381, 598)
        Me.PanelControl3.TabIndex = 93
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl3.AppearanceCaption.Options.UseFont = true
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = true
        Me.GroupControl3.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl3.CaptionImageOptions.Image"),System.Drawing.Image)
        Me.GroupControl3.Controls.Add(Me.ListView2)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(2, 291)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(377, 305)
        Me.GroupControl3.TabIndex = 2
        Me.GroupControl3.Text = "3. รวมยอดประจำสมุดบัญชี"
        '
        'ListView2
        '
        Me.ListView2.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView2.AllowColumnReorder = true
        Me.ListView2.AllowDrop = true
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader10})
        Me.ListView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView2.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView2.FullRowSelect = true
        Me.ListView2.GridLines = true
        Me.ListView2.HideSelection = false
        Me.ListView2.Location = New System.Drawing.Point(2, 25)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(373, 278)
        Me.ListView2.TabIndex = 112
        Me.ListView2.UseCompatibleStateImageBehavior = false
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "*"
        Me.ColumnHeader4.Width = 30
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "ชื่อสมุดบัญชี"
        Me.ColumnHeader5.Width = 180
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "รายรับ"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader6.Width = 100
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "รายจ่าย"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader7.Width = 100
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "คงเหลือ"
        Me.ColumnHeader10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader10.Width = 100
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl2.AppearanceCaption.Options.UseFont = true
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = true
        Me.GroupControl2.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl2.CaptionImageOptions.Image"),System.Drawing.Image)
        Me.GroupControl2.Controls.Add(Me.ListView1)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(2, 104)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(377, 187)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "2. รวมยอดประจำหน้าร้าน"
        '
        'ListView1
        '
        Me.ListView1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView1.AllowColumnReorder = true
        Me.ListView1.AllowDrop = true
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader8, Me.ColumnHeader9})
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.FullRowSelect = true
        Me.ListView1.GridLines = true
        Me.ListView1.HideSelection = false
        Me.ListView1.Location = New System.Drawing.Point(2, 25)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(373, 160)
        Me.ListView1.TabIndex = 98
        Me.ListView1.UseCompatibleStateImageBehavior = false
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "*"
        Me.ColumnHeader3.Width = 30
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "ชื่อหน้าร้าน"
        Me.ColumnHeader1.Width = 180
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "รายรับ"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 100
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "รายจ่าย"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader8.Width = 100
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "คงเหลือ"
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader9.Width = 100
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl1.AppearanceCaption.Options.UseFont = true
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = true
        Me.GroupControl1.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl1.CaptionImageOptions.Image"),System.Drawing.Image)
        Me.GroupControl1.Controls.Add(Me.Txt_Total_Money)
        Me.GroupControl1.Controls.Add(Me.Txt_Total_pay)
        Me.GroupControl1.Controls.Add(Me.Txt_Total_RCV)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(377, 102)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "1. รวมยอดประจำเดือน"
        '
        'Txt_Total_Money
        '
        Me.Txt_Total_Money.Dock = System.Windows.Forms.DockStyle.Top
        Me.Txt_Total_Money.Font = New System.Drawing.Font("Tahoma", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Money.ForeColor = System.Drawing.Color.Blue
        Me.Txt_Total_Money.Location = New System.Drawing.Point(2, 79)
        Me.Txt_Total_Money.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_Total_Money.Name = "Txt_Total_Money"
        Me.Txt_Total_Money.Size = New System.Drawing.Size(373, 27)
        Me.Txt_Total_Money.TabIndex = 3
        Me.Txt_Total_Money.Text = "0.00"
        '
        'Txt_Total_pay
        '
        Me.Txt_Total_pay.Dock = System.Windows.Forms.DockStyle.Top
        Me.Txt_Total_pay.Font = New System.Drawing.Font("Tahoma", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_pay.ForeColor = System.Drawing.Color.Red
        Me.Txt_Total_pay.Location = New System.Drawing.Point(2, 52)
        Me.Txt_Total_pay.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_Total_pay.Name = "Txt_Total_pay"
        Me.Txt_Total_pay.Size = New System.Drawing.Size(373, 27)
        Me.Txt_Total_pay.TabIndex = 2
        Me.Txt_Total_pay.Text = "0.00"
        '
        'Txt_Total_RCV
        '
        Me.Txt_Total_RCV.Dock = System.Windows.Forms.DockStyle.Top
        Me.Txt_Total_RCV.Font = New System.Drawing.Font("Tahoma", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_RCV.ForeColor = System.Drawing.Color.Green
        Me.Txt_Total_RCV.Location = New System.Drawing.Point(2, 25)
        Me.Txt_Total_RCV.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_Total_RCV.Name = "Txt_Total_RCV"
        Me.Txt_Total_RCV.Size = New System.Drawing.Size(373, 27)
        Me.Txt_Total_RCV.TabIndex = 1
        Me.Txt_Total_RCV.Text = "0.00"
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Location = New System.Drawing.Point(387, 43)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(6, 602)
        Me.SplitterControl1.TabIndex = 200
        Me.SplitterControl1.TabStop = false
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(393, 43)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(865, 33)
        Me.TableLayoutPanel1.TabIndex = 201
        '
        'CheckButton7
        '
        Me.CheckButton7.AllowFocus = false
        Me.CheckButton7.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[False]
        Me.CheckButton7.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18!, System.Drawing.FontStyle.Bold)
        Me.CheckButton7.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton7.Appearance.Options.UseFont = true
        Me.CheckButton7.Appearance.Options.UseForeColor = true
        Me.CheckButton7.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CheckButton7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckButton7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckButton7.Location = New System.Drawing.Point(741, 3)
        Me.CheckButton7.Name = "CheckButton7"
        Me.CheckButton7.Size = New System.Drawing.Size(121, 27)
        Me.CheckButton7.TabIndex = 98
        Me.CheckButton7.Text = "เสาร์/Sat"
        '
        'CheckButton6
        '
        Me.CheckButton6.AllowFocus = false
        Me.CheckButton6.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[False]
        Me.CheckButton6.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18!, System.Drawing.FontStyle.Bold)
        Me.CheckButton6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.CheckButton6.Appearance.Options.UseFont = true
        Me.CheckButton6.Appearance.Options.UseForeColor = true
        Me.CheckButton6.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CheckButton6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckButton6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckButton6.Location = New System.Drawing.Point(618, 3)
        Me.CheckButton6.Name = "CheckButton6"
        Me.CheckButton6.Size = New System.Drawing.Size(117, 27)
        Me.CheckButton6.TabIndex = 97
        Me.CheckButton6.Text = "ศุกร์/Fri"
        '
        'CheckButton2
        '
        Me.CheckButton2.AllowFocus = false
        Me.CheckButton2.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[False]
        Me.CheckButton2.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18!, System.Drawing.FontStyle.Bold)
        Me.CheckButton2.Appearance.ForeColor = System.Drawing.Color.Orange
        Me.CheckButton2.Appearance.Options.UseFont = true
        Me.CheckButton2.Appearance.Options.UseForeColor = true
        Me.CheckButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CheckButton2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckButton2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckButton2.Location = New System.Drawing.Point(126, 3)
        Me.CheckButton2.Name = "CheckButton2"
        Me.CheckButton2.Size = New System.Drawing.Size(117, 27)
        Me.CheckButton2.TabIndex = 93
        Me.CheckButton2.Text = "จันทร์/Mon"
        '
        'CheckButton5
        '
        Me.CheckButton5.AllowFocus = false
        Me.CheckButton5.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[False]
        Me.CheckButton5.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18!, System.Drawing.FontStyle.Bold)
        Me.CheckButton5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.CheckButton5.Appearance.Options.UseFont = true
        Me.CheckButton5.Appearance.Options.UseForeColor = true
        Me.CheckButton5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CheckButton5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckButton5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckButton5.Location = New System.Drawing.Point(495, 3)
        Me.CheckButton5.Name = "CheckButton5"
        Me.CheckButton5.Size = New System.Drawing.Size(117, 27)
        Me.CheckButton5.TabIndex = 96
        Me.CheckButton5.Text = "พฤหัส/Thu"
        '
        'CheckButton3
        '
        Me.CheckButton3.AllowFocus = false
        Me.CheckButton3.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[False]
        Me.CheckButton3.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18!, System.Drawing.FontStyle.Bold)
        Me.CheckButton3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.CheckButton3.Appearance.Options.UseFont = true
        Me.CheckButton3.Appearance.Options.UseForeColor = true
        Me.CheckButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CheckButton3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckButton3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckButton3.Location = New System.Drawing.Point(249, 3)
        Me.CheckButton3.Name = "CheckButton3"
        Me.CheckButton3.Size = New System.Drawing.Size(117, 27)
        Me.CheckButton3.TabIndex = 94
        Me.CheckButton3.Text = "อังคาร/Tue"
        '
        'CheckButton4
        '
        Me.CheckButton4.AllowFocus = false
        Me.CheckButton4.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[False]
        Me.CheckButton4.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18!, System.Drawing.FontStyle.Bold)
        Me.CheckButton4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.CheckButton4.Appearance.Options.UseFont = true
        Me.CheckButton4.Appearance.Options.UseForeColor = true
        Me.CheckButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CheckButton4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckButton4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckButton4.Location = New System.Drawing.Point(372, 3)
        Me.CheckButton4.Name = "CheckButton4"
        Me.CheckButton4.Size = New System.Drawing.Size(117, 27)
        Me.CheckButton4.TabIndex = 95
        Me.CheckButton4.Text = "พุธ/Wed"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AllowDrop = true
        Me.TableLayoutPanel2.AutoScroll = true
        Me.TableLayoutPanel2.ColumnCount = 7
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(393, 76)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 6
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(865, 569)
        Me.TableLayoutPanel2.TabIndex = 202
        '
        'RadialMenu1
        '
        Me.RadialMenu1.ArcSelectedThickness = 3
        Me.RadialMenu1.AutoExpand = true
        Me.RadialMenu1.Glyph = CType(resources.GetObject("RadialMenu1.Glyph"),System.Drawing.Image)
        Me.RadialMenu1.ItemAutoSize = DevExpress.XtraBars.Ribbon.RadialMenuItemAutoSize.None
        Me.RadialMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1_Rcv), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2_Pay), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3_Bil)})
        Me.RadialMenu1.Manager = Me.BarManager1
        Me.RadialMenu1.Name = "RadialMenu1"
        '
        'BarButtonItem1_Rcv
        '
        Me.BarButtonItem1_Rcv.Border = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.BarButtonItem1_Rcv.Caption = "บันทึกรายรับ"
        Me.BarButtonItem1_Rcv.Id = 0
        Me.BarButtonItem1_Rcv.ImageOptions.Image = CType(resources.GetObject("BarButtonItem1_Rcv.ImageOptions.Image"),System.Drawing.Image)
        Me.BarButtonItem1_Rcv.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem1_Rcv.ImageOptions.LargeImage"),System.Drawing.Image)
        Me.BarButtonItem1_Rcv.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItem1_Rcv.ItemAppearance.Hovered.Options.UseFont = true
        Me.BarButtonItem1_Rcv.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItem1_Rcv.ItemInMenuAppearance.Hovered.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Information
        Me.BarButtonItem1_Rcv.ItemInMenuAppearance.Hovered.Options.UseFont = true
        Me.BarButtonItem1_Rcv.ItemInMenuAppearance.Hovered.Options.UseForeColor = true
        Me.BarButtonItem1_Rcv.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItem1_Rcv.ItemInMenuAppearance.Normal.ForeColor = DevExpress.LookAndFeel.DXSkinColors.ForeColors.Information
        Me.BarButtonItem1_Rcv.ItemInMenuAppearance.Normal.Options.UseFont = true
        Me.BarButtonItem1_Rcv.ItemInMenuAppearance.Normal.Options.UseForeColor = true
        Me.BarButtonItem1_Rcv.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItem1_Rcv.ItemInMenuAppearance.Pressed.Options.UseFont = true
        Me.BarButtonItem1_Rcv.Name = "BarButtonItem1_Rcv"
        '
        'BarButtonItem2_Pay
        '
        Me.BarButtonItem2_Pay.Border = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.BarButtonItem2_Pay.Caption = "บันทึกรายจ่าย"
        Me.BarButtonItem2_Pay.Id = 1
        Me.BarButtonItem2_Pay.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2_Pay.ImageOptions.Image"),System.Drawing.Image)
        Me.BarButtonItem2_Pay.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem2_Pay.ImageOptions.LargeImage"),System.Drawing.Image)
        Me.BarButtonItem2_Pay.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItem2_Pay.ItemAppearance.Hovered.Options.UseFont = true
        Me.BarButtonItem2_Pay.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItem2_Pay.ItemInMenuAppearance.Hovered.ForeColor = System.Drawing.Color.Red
        Me.BarButtonItem2_Pay.ItemInMenuAppearance.Hovered.Options.UseFont = true
        Me.BarButtonItem2_Pay.ItemInMenuAppearance.Hovered.Options.UseForeColor = true
        Me.BarButtonItem2_Pay.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItem2_Pay.ItemInMenuAppearance.Normal.ForeColor = System.Drawing.Color.Red
        Me.BarButtonItem2_Pay.ItemInMenuAppearance.Normal.Options.UseFont = true
        Me.BarButtonItem2_Pay.ItemInMenuAppearance.Normal.Options.UseForeColor = true
        Me.BarButtonItem2_Pay.Name = "BarButtonItem2_Pay"
        '
        'BarButtonItem3_Bil
        '
        Me.BarButtonItem3_Bil.Caption = "รายการบิล"
        Me.BarButtonItem3_Bil.Id = 3
        Me.BarButtonItem3_Bil.ImageOptions.Image = Global.ElvoVio._0._0.My.Resources.Resources.File_30
        Me.BarButtonItem3_Bil.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItem3_Bil.ItemInMenuAppearance.Hovered.Options.UseFont = true
        Me.BarButtonItem3_Bil.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItem3_Bil.ItemInMenuAppearance.Normal.Options.UseFont = true
        Me.BarButtonItem3_Bil.Name = "BarButtonItem3_Bil"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1_Rcv, Me.BarButtonItem2_Pay, Me.BarButtonItem3_Bil})
        Me.BarManager1.MaxItemId = 4
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = false
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1258, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = false
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 645)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1258, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = false
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 645)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = false
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1258, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 645)
        '
        'PopupMenu1
        '
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'frm_Calendar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7!, 16!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1258, 645)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.SplitterControl1)
        Me.Controls.Add(Me.TableLayoutPanel5)
        Me.Controls.Add(Me.TableLayoutPanel3)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "frm_Calendar"
        Me.Text = "ปฎิทินบันทึก"
        Me.TableLayoutPanel3.ResumeLayout(false)
        Me.TableLayoutPanel3.PerformLayout
        Me.TableLayoutPanel5.ResumeLayout(false)
        CType(Me.PanelControl3,System.ComponentModel.ISupportInitialize).EndInit
        Me.PanelControl3.ResumeLayout(false)
        CType(Me.GroupControl3,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupControl3.ResumeLayout(false)
        CType(Me.GroupControl2,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupControl2.ResumeLayout(false)
        CType(Me.GroupControl1,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupControl1.ResumeLayout(false)
        Me.GroupControl1.PerformLayout
        Me.TableLayoutPanel1.ResumeLayout(false)
        CType(Me.RadialMenu1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.BarManager1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PopupMenu1,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Btn_Next_Month As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Btn_Today As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents Btn_Back_Month As DevExpress.XtraEditors.CheckButton
    Friend WithEvents lblMonthAndYear As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Txt_Total_Money As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Total_pay As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Total_RCV As System.Windows.Forms.TextBox
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CheckButton7 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton6 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton2 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton5 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton3 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton4 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RadialMenu1 As DevExpress.XtraBars.Ribbon.RadialMenu
    Friend WithEvents BarButtonItem1_Rcv As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2_Pay As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3_Bil As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
End Class
