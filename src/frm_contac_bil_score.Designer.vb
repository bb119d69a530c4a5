<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_contac_bil_score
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_contac_bil_score))
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btn_ad_score_contac = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Print_report = New DevExpress.XtraEditors.CheckButton()
        Me.CheckEdit1_ShowDetail = New DevExpress.XtraEditors.CheckEdit()
        Me.Txt_Search = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Search = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl2_bill = New DevExpress.XtraEditors.PanelControl()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column12 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        Me.PanelControl3_detail = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txt_bill_shows = New System.Windows.Forms.TextBox()
        Me.CheckEdit2_Ex_colum = New DevExpress.XtraEditors.CheckEdit()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_ad_score_bill = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_print_bill = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Edit = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Delete = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.CheckEdit1_ShowDetail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl2_bill, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2_bill.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3_detail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3_detail.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit2_Ex_colum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("JasmineUPC", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(1344, 20)
        Me.Lbl_Title.TabIndex = 57
        Me.Lbl_Title.Text = "รายการใบประเมินผู้ติดต่อ"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupBox1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 20)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1344, 91)
        Me.PanelControl1.TabIndex = 282
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btn_ad_score_contac)
        Me.GroupBox1.Controls.Add(Me.Btn_Print_report)
        Me.GroupBox1.Controls.Add(Me.CheckEdit1_ShowDetail)
        Me.GroupBox1.Controls.Add(Me.Txt_Search)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.Btn_Search)
        Me.GroupBox1.Controls.Add(Me.LabelControl4)
        Me.GroupBox1.Controls.Add(Me.LabelControl5)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(2, 2)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(1340, 87)
        Me.GroupBox1.TabIndex = 68
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " รายการบิลค่าประเมิน"
        '
        'btn_ad_score_contac
        '
        Me.btn_ad_score_contac.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ad_score_contac.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_ad_score_contac.Appearance.Options.UseFont = True
        Me.btn_ad_score_contac.Appearance.Options.UseForeColor = True
        Me.btn_ad_score_contac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_ad_score_contac.ImageOptions.Image = My.Resources.Resources.checkbuttons_32x32
        Me.btn_ad_score_contac.Location = New System.Drawing.Point(9, 21)
        Me.btn_ad_score_contac.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btn_ad_score_contac.Name = "btn_ad_score_contac"
        Me.btn_ad_score_contac.Size = New System.Drawing.Size(129, 51)
        Me.btn_ad_score_contac.TabIndex = 283
        Me.btn_ad_score_contac.Text = "+ คะแนน"
        '
        'Btn_Print_report
        '
        Me.Btn_Print_report.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Print_report.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Print_report.Appearance.Options.UseFont = True
        Me.Btn_Print_report.Appearance.Options.UseForeColor = True
        Me.Btn_Print_report.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Print_report.ImageOptions.Image = My.Resources.Resources.print_32x32
        Me.Btn_Print_report.Location = New System.Drawing.Point(768, 49)
        Me.Btn_Print_report.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Btn_Print_report.Name = "Btn_Print_report"
        Me.Btn_Print_report.Size = New System.Drawing.Size(103, 29)
        Me.Btn_Print_report.TabIndex = 282
        Me.Btn_Print_report.Text = "พิมข้อมูล"
        '
        'CheckEdit1_ShowDetail
        '
        Me.CheckEdit1_ShowDetail.Location = New System.Drawing.Point(664, 21)
        Me.CheckEdit1_ShowDetail.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckEdit1_ShowDetail.Name = "CheckEdit1_ShowDetail"
        Me.CheckEdit1_ShowDetail.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckEdit1_ShowDetail.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit1_ShowDetail.Properties.Caption = "แสดงรายละเอียดใบประเมิน"
        Me.CheckEdit1_ShowDetail.Size = New System.Drawing.Size(205, 20)
        Me.CheckEdit1_ShowDetail.TabIndex = 274
        '
        'Txt_Search
        '
        Me.Txt_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Search.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Search.Location = New System.Drawing.Point(237, 50)
        Me.Txt_Search.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_Search.Name = "Txt_Search"
        Me.Txt_Search.Size = New System.Drawing.Size(409, 26)
        Me.Txt_Search.TabIndex = 273
        Me.Txt_Search.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(153, 56)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(79, 16)
        Me.LabelControl1.TabIndex = 272
        Me.LabelControl1.Text = "ค้นหาผู้ติดต่อ :"
        '
        'Btn_Search
        '
        Me.Btn_Search.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Search.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Search.Appearance.Options.UseFont = True
        Me.Btn_Search.Appearance.Options.UseForeColor = True
        Me.Btn_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Search.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Me.Btn_Search.Location = New System.Drawing.Point(661, 49)
        Me.Btn_Search.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(70, 28)
        Me.Btn_Search.TabIndex = 271
        Me.Btn_Search.Text = "ค้นหา"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(423, 26)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(37, 16)
        Me.LabelControl4.TabIndex = 270
        Me.LabelControl4.Text = "ถึงวันที่"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(178, 23)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl5.TabIndex = 269
        Me.LabelControl5.Text = "จากวันที่ :"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(467, 19)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(179, 25)
        Me.DateTimePicker2.TabIndex = 268
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(237, 19)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(179, 25)
        Me.DateTimePicker1.TabIndex = 267
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl1.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl1.Controls.Add(Me.PanelControl2_bill)
        Me.GroupControl1.Controls.Add(Me.SplitterControl1)
        Me.GroupControl1.Controls.Add(Me.PanelControl3_detail)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 111)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1344, 551)
        Me.GroupControl1.TabIndex = 283
        Me.GroupControl1.Text = "ตารางบิลการประเมิน"
        '
        'PanelControl2_bill
        '
        Me.PanelControl2_bill.Controls.Add(Me.DataGridView1)
        Me.PanelControl2_bill.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2_bill.Location = New System.Drawing.Point(2, 23)
        Me.PanelControl2_bill.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PanelControl2_bill.Name = "PanelControl2_bill"
        Me.PanelControl2_bill.Size = New System.Drawing.Size(734, 526)
        Me.PanelControl2_bill.TabIndex = 3
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.LightYellow
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridView1.ColumnHeadersHeight = 40
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column12, Me.Column1, Me.Column2, Me.Column6, Me.Column9, Me.Column10, Me.Column3, Me.Column4})
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.Desktop
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(2, 2)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 30
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView1.Size = New System.Drawing.Size(730, 522)
        Me.DataGridView1.TabIndex = 2
        '
        'Column12
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.Blue
        Me.Column12.DefaultCellStyle = DataGridViewCellStyle22
        Me.Column12.FillWeight = 40.0!
        Me.Column12.HeaderText = "..."
        Me.Column12.Name = "Column12"
        Me.Column12.Text = "..."
        Me.Column12.UseColumnTextForButtonValue = True
        '
        'Column1
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle23
        Me.Column1.FillWeight = 40.0!
        Me.Column1.HeaderText = "ลำดับ"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle24
        Me.Column2.FillWeight = 60.0!
        Me.Column2.HeaderText = "วันที่บันทึก"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column6
        '
        Me.Column6.FillWeight = 80.0!
        Me.Column6.HeaderText = "เลขที่บิล"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        '
        'Column9
        '
        Me.Column9.HeaderText = "ชื่อผู้ติดต่อ"
        Me.Column9.Name = "Column9"
        '
        'Column10
        '
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle25
        Me.Column10.FillWeight = 60.0!
        Me.Column10.HeaderText = "ค่าประเมิน"
        Me.Column10.Name = "Column10"
        '
        'Column3
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle20
        Me.Column3.HeaderText = "สรุปค่าประเมิน"
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        Me.Column4.HeaderText = "ผู้บันทึกค่า"
        Me.Column4.Name = "Column4"
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.SplitterControl1.Location = New System.Drawing.Point(736, 23)
        Me.SplitterControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(6, 526)
        Me.SplitterControl1.TabIndex = 5
        Me.SplitterControl1.TabStop = False
        '
        'PanelControl3_detail
        '
        Me.PanelControl3_detail.Controls.Add(Me.GroupControl2)
        Me.PanelControl3_detail.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl3_detail.Location = New System.Drawing.Point(742, 23)
        Me.PanelControl3_detail.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PanelControl3_detail.Name = "PanelControl3_detail"
        Me.PanelControl3_detail.Size = New System.Drawing.Size(600, 526)
        Me.PanelControl3_detail.TabIndex = 4
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.DataGridView2)
        Me.GroupControl2.Controls.Add(Me.txt_bill_shows)
        Me.GroupControl2.Controls.Add(Me.CheckEdit2_Ex_colum)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(596, 522)
        Me.GroupControl2.TabIndex = 2
        Me.GroupControl2.Text = "ตารางรายละเอียดค่าประเมิน"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToOrderColumns = True
        Me.DataGridView2.AllowUserToResizeRows = False
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.LightYellow
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridView2.ColumnHeadersHeight = 55
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.Column15, Me.Column16, Me.Column14, Me.DataGridViewTextBoxColumn4, Me.Column11, Me.Column18, Me.DataGridViewTextBoxColumn5})
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle28.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.Desktop
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.EnableHeadersVisualStyles = False
        Me.DataGridView2.Location = New System.Drawing.Point(2, 46)
        Me.DataGridView2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowHeadersWidth = 30
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView2.RowsDefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView2.Size = New System.Drawing.Size(592, 474)
        Me.DataGridView2.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridViewTextBoxColumn1.FillWeight = 80.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "ลำดับ"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewTextBoxColumn3.FillWeight = 300.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "รายละเอียดแบบสอบถาม"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'Column15
        '
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle32.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle32.NullValue = False
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle32
        Me.Column15.FillWeight = 80.0!
        Me.Column15.HeaderText = "1. น้อยที่สุด"
        Me.Column15.Name = "Column15"
        Me.Column15.ReadOnly = True
        Me.Column15.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column16
        '
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle33.NullValue = False
        Me.Column16.DefaultCellStyle = DataGridViewCellStyle33
        Me.Column16.FillWeight = 80.0!
        Me.Column16.HeaderText = "2. น้อย"
        Me.Column16.Name = "Column16"
        Me.Column16.ReadOnly = True
        Me.Column16.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column14
        '
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle34.ForeColor = System.Drawing.Color.Goldenrod
        DataGridViewCellStyle34.NullValue = False
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle34
        Me.Column14.FillWeight = 80.0!
        Me.Column14.HeaderText = "3. ปานกลาง"
        Me.Column14.Name = "Column14"
        Me.Column14.ReadOnly = True
        Me.Column14.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle35.NullValue = False
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle35
        Me.DataGridViewTextBoxColumn4.FillWeight = 80.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "4. มาก"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column11
        '
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle36.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle36.NullValue = False
        Me.Column11.DefaultCellStyle = DataGridViewCellStyle36
        Me.Column11.FillWeight = 80.0!
        Me.Column11.HeaderText = "5. มากที่สุด"
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        Me.Column11.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column18
        '
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Column18.DefaultCellStyle = DataGridViewCellStyle37
        Me.Column18.FillWeight = 80.0!
        Me.Column18.HeaderText = "คะแนน"
        Me.Column18.Name = "Column18"
        Me.Column18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn5.FillWeight = 200.0!
        Me.DataGridViewTextBoxColumn5.HeaderText = "ผลประเมิน"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'txt_bill_shows
        '
        Me.txt_bill_shows.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txt_bill_shows.Dock = System.Windows.Forms.DockStyle.Top
        Me.txt_bill_shows.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_bill_shows.Location = New System.Drawing.Point(2, 23)
        Me.txt_bill_shows.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txt_bill_shows.Name = "txt_bill_shows"
        Me.txt_bill_shows.Size = New System.Drawing.Size(592, 23)
        Me.txt_bill_shows.TabIndex = 276
        '
        'CheckEdit2_Ex_colum
        '
        Me.CheckEdit2_Ex_colum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckEdit2_Ex_colum.Location = New System.Drawing.Point(447, 2)
        Me.CheckEdit2_Ex_colum.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckEdit2_Ex_colum.Name = "CheckEdit2_Ex_colum"
        Me.CheckEdit2_Ex_colum.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CheckEdit2_Ex_colum.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit2_Ex_colum.Properties.Caption = "แสดงคอลัมน์เพิ่มเติม"
        Me.CheckEdit2_Ex_colum.Size = New System.Drawing.Size(143, 20)
        Me.CheckEdit2_Ex_colum.TabIndex = 275
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_ad_score_bill, Me.btn_print_bill, Me.Btn_Edit, Me.Btn_Delete})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(227, 178)
        '
        'btn_ad_score_bill
        '
        Me.btn_ad_score_bill.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ad_score_bill.ForeColor = System.Drawing.Color.Blue
        Me.btn_ad_score_bill.Image = My.Resources.Resources.checkbuttons_32x32
        Me.btn_ad_score_bill.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_ad_score_bill.Name = "btn_ad_score_bill"
        Me.btn_ad_score_bill.Size = New System.Drawing.Size(226, 38)
        Me.btn_ad_score_bill.Text = "1. +ใบประเมินผู้ติดต่อ"
        '
        'btn_print_bill
        '
        Me.btn_print_bill.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_print_bill.ForeColor = System.Drawing.Color.Blue
        Me.btn_print_bill.Image = My.Resources.Resources.print_32x32
        Me.btn_print_bill.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_print_bill.Name = "btn_print_bill"
        Me.btn_print_bill.Size = New System.Drawing.Size(226, 38)
        Me.btn_print_bill.Text = "2. พิมพ์ใบประเมิน"
        '
        'Btn_Edit
        '
        Me.Btn_Edit.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Edit.ForeColor = System.Drawing.Color.Red
        Me.Btn_Edit.Image = My.Resources.Resources.checkbuttons_32x32
        Me.Btn_Edit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Edit.Name = "Btn_Edit"
        Me.Btn_Edit.Size = New System.Drawing.Size(226, 38)
        Me.Btn_Edit.Text = "3. แก้ไขใบประเมิน"
        '
        'Btn_Delete
        '
        Me.Btn_Delete.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Delete.ForeColor = System.Drawing.Color.Red
        Me.Btn_Delete.Image = My.Resources.Resources.clear_32x32
        Me.Btn_Delete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Delete.Name = "Btn_Delete"
        Me.Btn_Delete.Size = New System.Drawing.Size(226, 38)
        Me.Btn_Delete.Text = "4. ลบใบประเมิน"
        '
        'frm_contac_bil_score
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1344, 662)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Name = "frm_contac_bil_score"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ใบประเมินผู้ติดต่อ"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.CheckEdit1_ShowDetail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PanelControl2_bill, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2_bill.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3_detail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3_detail.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit2_Ex_colum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Btn_Edit As ToolStripMenuItem
    Friend WithEvents Btn_Delete As ToolStripMenuItem
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents Btn_Search As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Txt_Search As TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl3_detail As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2_bill As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents DataGridView2 As DataGridView
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CheckEdit1_ShowDetail As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit2_Ex_colum As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Column12 As DataGridViewButtonColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewTextBoxColumn
    Friend WithEvents Column10 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents txt_bill_shows As TextBox
    Friend WithEvents Btn_Print_report As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_ad_score_bill As ToolStripMenuItem
    Friend WithEvents btn_ad_score_contac As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_print_bill As ToolStripMenuItem
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents Column15 As DataGridViewCheckBoxColumn
    Friend WithEvents Column16 As DataGridViewCheckBoxColumn
    Friend WithEvents Column14 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewCheckBoxColumn
    Friend WithEvents Column11 As DataGridViewCheckBoxColumn
    Friend WithEvents Column18 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
End Class
