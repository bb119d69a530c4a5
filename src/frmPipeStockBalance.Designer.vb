<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPipeStockBalance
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPipeStockBalance))
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_view_mode = New System.Windows.Forms.ComboBox()
        Me.DateTimePicker1_stock_End = New System.Windows.Forms.DateTimePicker()
        Me.btn_print_report = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_pipe_type = New System.Windows.Forms.ComboBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.combo_category = New System.Windows.Forms.ComboBox()
        Me.Btn_Search = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_search = New System.Windows.Forms.TextBox()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.CheckEdit_Ex_colum = New DevExpress.XtraEditors.CheckEdit()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Panel_pagination = New System.Windows.Forms.Panel()
        Me.LblPageInfo = New System.Windows.Forms.Label()
        Me.ComboPageSize = New System.Windows.Forms.ComboBox()
        Me.LblPageSize = New System.Windows.Forms.Label()
        Me.BtnPageNext = New System.Windows.Forms.Button()
        Me.BtnPagePrev = New System.Windows.Forms.Button()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.CheckEdit_Ex_colum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_pagination.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.SteelBlue
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Lbl_Title.Size = New System.Drawing.Size(1142, 20)
        Me.Lbl_Title.TabIndex = 129
        Me.Lbl_Title.Text = "สต็อกคงเหลือ"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupBox1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 20)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1142, 94)
        Me.PanelControl1.TabIndex = 130
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.LabelControl3)
        Me.GroupBox1.Controls.Add(Me.Combo_view_mode)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1_stock_End)
        Me.GroupBox1.Controls.Add(Me.btn_print_report)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.Combo_pipe_type)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.combo_category)
        Me.GroupBox1.Controls.Add(Me.Btn_Search)
        Me.GroupBox1.Controls.Add(Me.LabelControl4)
        Me.GroupBox1.Controls.Add(Me.txt_search)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(11, 5)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(5)
        Me.GroupBox1.Size = New System.Drawing.Size(1118, 80)
        Me.GroupBox1.TabIndex = 128
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "กรองข้อมูล"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(8, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 16)
        Me.Label1.TabIndex = 294
        Me.Label1.Text = "สต็อกถึงวันที่"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(306, 19)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(89, 16)
        Me.LabelControl3.TabIndex = 292
        Me.LabelControl3.Text = "แยกคลัง/ที่เก็บ :"
        '
        'Combo_view_mode
        '
        Me.Combo_view_mode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_view_mode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_view_mode.BackColor = System.Drawing.SystemColors.Info
        Me.Combo_view_mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_view_mode.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_view_mode.ForeColor = System.Drawing.Color.Black
        Me.Combo_view_mode.FormattingEnabled = True
        Me.Combo_view_mode.Location = New System.Drawing.Point(403, 14)
        Me.Combo_view_mode.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Combo_view_mode.Name = "Combo_view_mode"
        Me.Combo_view_mode.Size = New System.Drawing.Size(158, 26)
        Me.Combo_view_mode.TabIndex = 291
        '
        'DateTimePicker1_stock_End
        '
        Me.DateTimePicker1_stock_End.CalendarFont = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1_stock_End.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1_stock_End.Location = New System.Drawing.Point(94, 14)
        Me.DateTimePicker1_stock_End.Name = "DateTimePicker1_stock_End"
        Me.DateTimePicker1_stock_End.Size = New System.Drawing.Size(194, 26)
        Me.DateTimePicker1_stock_End.TabIndex = 293
        '
        'btn_print_report
        '
        Me.btn_print_report.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_print_report.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_print_report.Appearance.Options.UseFont = True
        Me.btn_print_report.Appearance.Options.UseForeColor = True
        Me.btn_print_report.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_print_report.ImageOptions.Image = My.Resources.Resources.print_32x32
        Me.btn_print_report.Location = New System.Drawing.Point(899, 42)
        Me.btn_print_report.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.btn_print_report.Name = "btn_print_report"
        Me.btn_print_report.Size = New System.Drawing.Size(118, 30)
        Me.btn_print_report.TabIndex = 290
        Me.btn_print_report.Text = "พิมพ์รายงาน"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(344, 50)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl2.TabIndex = 289
        Me.LabelControl2.Text = "ประเภท :"
        '
        'Combo_pipe_type
        '
        Me.Combo_pipe_type.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_pipe_type.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_pipe_type.BackColor = System.Drawing.SystemColors.Info
        Me.Combo_pipe_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_pipe_type.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_pipe_type.ForeColor = System.Drawing.Color.Black
        Me.Combo_pipe_type.FormattingEnabled = True
        Me.Combo_pipe_type.Location = New System.Drawing.Point(403, 45)
        Me.Combo_pipe_type.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Combo_pipe_type.Name = "Combo_pipe_type"
        Me.Combo_pipe_type.Size = New System.Drawing.Size(158, 26)
        Me.Combo_pipe_type.TabIndex = 288
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(31, 50)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl1.TabIndex = 287
        Me.LabelControl1.Text = "หมวดหมู่ :"
        '
        'combo_category
        '
        Me.combo_category.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.combo_category.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.combo_category.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.combo_category.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo_category.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo_category.ForeColor = System.Drawing.Color.Black
        Me.combo_category.FormattingEnabled = True
        Me.combo_category.Location = New System.Drawing.Point(94, 45)
        Me.combo_category.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.combo_category.Name = "combo_category"
        Me.combo_category.Size = New System.Drawing.Size(194, 26)
        Me.combo_category.TabIndex = 286
        '
        'Btn_Search
        '
        Me.Btn_Search.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Search.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Search.Appearance.Options.UseFont = True
        Me.Btn_Search.Appearance.Options.UseForeColor = True
        Me.Btn_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Search.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Me.Btn_Search.Location = New System.Drawing.Point(806, 46)
        Me.Btn_Search.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(70, 25)
        Me.Btn_Search.TabIndex = 270
        Me.Btn_Search.Text = "ค้นหา"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(568, 50)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(39, 16)
        Me.LabelControl4.TabIndex = 272
        Me.LabelControl4.Text = "ค้นหา :"
        '
        'txt_search
        '
        Me.txt_search.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_search.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_search.Location = New System.Drawing.Point(616, 45)
        Me.txt_search.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.txt_search.Name = "txt_search"
        Me.txt_search.Size = New System.Drawing.Size(180, 26)
        Me.txt_search.TabIndex = 271
        Me.txt_search.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl1.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl1.Controls.Add(Me.CheckEdit_Ex_colum)
        Me.GroupControl1.Controls.Add(Me.DataGridView1)
        Me.GroupControl1.Controls.Add(Me.Panel_pagination)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 114)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1142, 473)
        Me.GroupControl1.TabIndex = 131
        Me.GroupControl1.Text = " รายการ"
        '
        'CheckEdit_Ex_colum
        '
        Me.CheckEdit_Ex_colum.Location = New System.Drawing.Point(92, 1)
        Me.CheckEdit_Ex_colum.Name = "CheckEdit_Ex_colum"
        Me.CheckEdit_Ex_colum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit_Ex_colum.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit_Ex_colum.Properties.Caption = "ขยายคอลัมน์"
        Me.CheckEdit_Ex_colum.Size = New System.Drawing.Size(148, 20)
        Me.CheckEdit_Ex_colum.TabIndex = 134
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.Snow
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView1.ColumnHeadersHeight = 30
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(2, 23)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView1.RowHeadersVisible = False
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1138, 413)
        Me.DataGridView1.TabIndex = 0
        '
        'Panel_pagination
        '
        Me.Panel_pagination.Controls.Add(Me.LblPageInfo)
        Me.Panel_pagination.Controls.Add(Me.ComboPageSize)
        Me.Panel_pagination.Controls.Add(Me.LblPageSize)
        Me.Panel_pagination.Controls.Add(Me.BtnPageNext)
        Me.Panel_pagination.Controls.Add(Me.BtnPagePrev)
        Me.Panel_pagination.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel_pagination.Location = New System.Drawing.Point(2, 436)
        Me.Panel_pagination.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Panel_pagination.Name = "Panel_pagination"
        Me.Panel_pagination.Size = New System.Drawing.Size(1138, 35)
        Me.Panel_pagination.TabIndex = 119
        '
        'LblPageInfo
        '
        Me.LblPageInfo.AutoSize = True
        Me.LblPageInfo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LblPageInfo.Location = New System.Drawing.Point(388, 10)
        Me.LblPageInfo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblPageInfo.Name = "LblPageInfo"
        Me.LblPageInfo.Size = New System.Drawing.Size(77, 16)
        Me.LblPageInfo.TabIndex = 4
        Me.LblPageInfo.Text = "ยังไม่มีข้อมูล"
        '
        'ComboPageSize
        '
        Me.ComboPageSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboPageSize.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ComboPageSize.FormattingEnabled = True
        Me.ComboPageSize.Items.AddRange(New Object() {"100", "300", "500", "1000", "ทั้งหมด"})
        Me.ComboPageSize.Location = New System.Drawing.Point(90, 7)
        Me.ComboPageSize.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ComboPageSize.Name = "ComboPageSize"
        Me.ComboPageSize.Size = New System.Drawing.Size(89, 24)
        Me.ComboPageSize.TabIndex = 3
        '
        'LblPageSize
        '
        Me.LblPageSize.AutoSize = True
        Me.LblPageSize.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LblPageSize.Location = New System.Drawing.Point(10, 10)
        Me.LblPageSize.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblPageSize.Name = "LblPageSize"
        Me.LblPageSize.Size = New System.Drawing.Size(76, 16)
        Me.LblPageSize.TabIndex = 2
        Me.LblPageSize.Text = "แสดงต่อหน้า"
        '
        'BtnPageNext
        '
        Me.BtnPageNext.Enabled = False
        Me.BtnPageNext.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnPageNext.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnPageNext.Location = New System.Drawing.Point(293, 5)
        Me.BtnPageNext.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnPageNext.Name = "BtnPageNext"
        Me.BtnPageNext.Size = New System.Drawing.Size(79, 26)
        Me.BtnPageNext.TabIndex = 1
        Me.BtnPageNext.Text = "ถัดไป >"
        Me.BtnPageNext.UseVisualStyleBackColor = True
        '
        'BtnPagePrev
        '
        Me.BtnPagePrev.Enabled = False
        Me.BtnPagePrev.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnPagePrev.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnPagePrev.Location = New System.Drawing.Point(198, 5)
        Me.BtnPagePrev.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.BtnPagePrev.Name = "BtnPagePrev"
        Me.BtnPagePrev.Size = New System.Drawing.Size(79, 26)
        Me.BtnPagePrev.TabIndex = 0
        Me.BtnPagePrev.Text = "< ก่อนหน้า"
        Me.BtnPagePrev.UseVisualStyleBackColor = True
        '
        'frmPipeStockBalance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1142, 587)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Name = "frmPipeStockBalance"
        Me.Text = "สต็อกคงเหลือ"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.CheckEdit_Ex_colum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_pagination.ResumeLayout(False)
        Me.Panel_pagination.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Lbl_Title As Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Btn_Search As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_search As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_pipe_type As ComboBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents combo_category As ComboBox
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents btn_print_report As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Panel_pagination As Panel
    Friend WithEvents LblPageInfo As Label
    Friend WithEvents ComboPageSize As ComboBox
    Friend WithEvents LblPageSize As Label
    Friend WithEvents BtnPageNext As Button
    Friend WithEvents BtnPagePrev As Button
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_view_mode As ComboBox
    Friend WithEvents CheckEdit_Ex_colum As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label1 As Label
    Friend WithEvents DateTimePicker1_stock_End As DateTimePicker
End Class
