Partial Class frm_receipt_selece_fom_Bil
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_receipt_selece_fom_Bil))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Lbl_Title = New Label()
        PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        AccordionControl1 = New DevExpress.XtraBars.Navigation.AccordionControl()
        AccordionControlElement1 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        AccordionControlElement2 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        AccordionControlElement3 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Btn_instalment_Price = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Btn_Bil_Sale = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        NavigationFrame1 = New DevExpress.XtraBars.Navigation.NavigationFrame()
        NavigationPage1 = New DevExpress.XtraBars.Navigation.NavigationPage()
        GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        DataGridView1 = New DataGridView()
        Column2 = New DataGridViewTextBoxColumn()
        Column8 = New DataGridViewTextBoxColumn()
        Column9 = New DataGridViewTextBoxColumn()
        Column10 = New DataGridViewTextBoxColumn()
        Column11 = New DataGridViewTextBoxColumn()
        Column7 = New DataGridViewTextBoxColumn()
        Column3 = New DataGridViewTextBoxColumn()
        Column4 = New DataGridViewTextBoxColumn()
        Column12 = New DataGridViewTextBoxColumn()
        Column1 = New DataGridViewButtonColumn()
        GroupBox1 = New GroupBox()
        Label4 = New Label()
        Combo_Status_Reservation = New ComboBox()
        LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Btn_Search = New DevExpress.XtraEditors.CheckButton()
        LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        DateTimePicker2 = New DateTimePicker()
        DateTimePicker1 = New DateTimePicker()
        TextEdit1 = New DevExpress.XtraEditors.ProgressBarControl()
        Lbl_Header_Reservation = New Label()
        NavigationPage2 = New DevExpress.XtraBars.Navigation.NavigationPage()
        GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        DataGridView2 = New DataGridView()
        DataGridViewTextBoxColumn1 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn2 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn3 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn4 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn5 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn6 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn7 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn8 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn9 = New DataGridViewTextBoxColumn()
        DataGridViewButtonColumn1 = New DataGridViewButtonColumn()
        GroupBox2 = New GroupBox()
        Label3 = New Label()
        ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl()
        Combo_Status_Purchase = New ComboBox()
        LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Btn_search_Data1 = New DevExpress.XtraEditors.CheckButton()
        LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        DateTimePicker4 = New DateTimePicker()
        DateTimePicker3 = New DateTimePicker()
        Label2 = New Label()
        NavigationPage3 = New DevExpress.XtraBars.Navigation.NavigationPage()
        GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        DataGridView3 = New DataGridView()
        DataGridViewTextBoxColumn10 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn12 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn13 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn14 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn15 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn16 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn17 = New DataGridViewTextBoxColumn()
        Column5 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn11 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn18 = New DataGridViewTextBoxColumn()
        DataGridViewButtonColumn2 = New DataGridViewButtonColumn()
        GroupBox3 = New GroupBox()
        Label6 = New Label()
        ProgressBarControl3 = New DevExpress.XtraEditors.ProgressBarControl()
        Label5 = New Label()
        ProgressBarControl2 = New DevExpress.XtraEditors.ProgressBarControl()
        Combo_Home_Name = New ComboBox()
        LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Combo_Status_Num_Of_Pay = New ComboBox()
        LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Btn_search_Data3 = New DevExpress.XtraEditors.CheckButton()
        Label1 = New Label()
        NavigationPage4 = New DevExpress.XtraBars.Navigation.NavigationPage()
        GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        DataGridView4 = New DataGridView()
        DataGridViewTextBoxColumn19 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn20 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn21 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn22 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn23 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn24 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn25 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn26 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn27 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn28 = New DataGridViewTextBoxColumn()
        DataGridViewButtonColumn3 = New DataGridViewButtonColumn()
        GroupBox4 = New GroupBox()
        Label9 = New Label()
        ProgressBarControl5 = New DevExpress.XtraEditors.ProgressBarControl()
        Combo_Status_Sale = New ComboBox()
        LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Btn_Reset_Sale = New DevExpress.XtraEditors.CheckButton()
        Label7 = New Label()
        CType(PanelControl1, ComponentModel.ISupportInitialize).BeginInit()
        PanelControl1.SuspendLayout()
        CType(AccordionControl1, ComponentModel.ISupportInitialize).BeginInit()
        CType(NavigationFrame1, ComponentModel.ISupportInitialize).BeginInit()
        NavigationFrame1.SuspendLayout()
        NavigationPage1.SuspendLayout()
        CType(GroupControl1, ComponentModel.ISupportInitialize).BeginInit()
        GroupControl1.SuspendLayout()
        CType(DataGridView1, ComponentModel.ISupportInitialize).BeginInit()
        GroupBox1.SuspendLayout()
        CType(TextEdit1.Properties, ComponentModel.ISupportInitialize).BeginInit()
        NavigationPage2.SuspendLayout()
        CType(GroupControl2, ComponentModel.ISupportInitialize).BeginInit()
        GroupControl2.SuspendLayout()
        CType(DataGridView2, ComponentModel.ISupportInitialize).BeginInit()
        GroupBox2.SuspendLayout()
        CType(ProgressBarControl1.Properties, ComponentModel.ISupportInitialize).BeginInit()
        NavigationPage3.SuspendLayout()
        CType(GroupControl3, ComponentModel.ISupportInitialize).BeginInit()
        GroupControl3.SuspendLayout()
        CType(DataGridView3, ComponentModel.ISupportInitialize).BeginInit()
        GroupBox3.SuspendLayout()
        CType(ProgressBarControl3.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(ProgressBarControl2.Properties, ComponentModel.ISupportInitialize).BeginInit()
        NavigationPage4.SuspendLayout()
        CType(GroupControl4, ComponentModel.ISupportInitialize).BeginInit()
        GroupControl4.SuspendLayout()
        CType(DataGridView4, ComponentModel.ISupportInitialize).BeginInit()
        GroupBox4.SuspendLayout()
        CType(ProgressBarControl5.Properties, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' Lbl_Title
        ' 
        Lbl_Title.BackColor = Color.FromArgb(CByte(128), CByte(128), CByte(255))
        Lbl_Title.Dock = DockStyle.Top
        Lbl_Title.Font = New Font("JasmineUPC", 15.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Lbl_Title.ForeColor = Color.LavenderBlush
        Lbl_Title.ImageAlign = ContentAlignment.TopLeft
        Lbl_Title.Location = New Point(0, 0)
        Lbl_Title.Name = "Lbl_Title"
        Lbl_Title.Size = New Size(1248, 20)
        Lbl_Title.TabIndex = 54
        Lbl_Title.Text = "เลือกรายการบิลอ้างอิงบริการ"
        ' 
        ' PanelControl1
        ' 
        PanelControl1.Controls.Add(AccordionControl1)
        PanelControl1.Dock = DockStyle.Left
        PanelControl1.Location = New Point(0, 20)
        PanelControl1.Name = "PanelControl1"
        PanelControl1.Size = New Size(204, 553)
        PanelControl1.TabIndex = 55
        ' 
        ' AccordionControl1
        ' 
        AccordionControl1.AllowItemSelection = True
        AccordionControl1.Dock = DockStyle.Fill
        AccordionControl1.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {AccordionControlElement1})
        AccordionControl1.Location = New Point(2, 2)
        AccordionControl1.Name = "AccordionControl1"
        AccordionControl1.ScrollBarMode = DevExpress.XtraBars.Navigation.ScrollBarMode.Hidden
        AccordionControl1.Size = New Size(200, 549)
        AccordionControl1.TabIndex = 56
        AccordionControl1.Text = "AccordionControl1"
        ' 
        ' AccordionControlElement1
        ' 
        AccordionControlElement1.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {AccordionControlElement2, AccordionControlElement3, Btn_instalment_Price, Btn_Bil_Sale})
        AccordionControlElement1.Expanded = True
        AccordionControlElement1.Name = "AccordionControlElement1"
        AccordionControlElement1.Text = "1. กลุ่มงานบริการ"
        ' 
        ' AccordionControlElement2
        ' 
        AccordionControlElement2.Appearance.Disabled.BackColor = Color.White
        AccordionControlElement2.Appearance.Disabled.BorderColor = Color.White
        AccordionControlElement2.Appearance.Disabled.Options.UseBackColor = True
        AccordionControlElement2.Appearance.Disabled.Options.UseBorderColor = True
        AccordionControlElement2.Appearance.Hovered.BackColor = Color.White
        AccordionControlElement2.Appearance.Hovered.BorderColor = Color.White
        AccordionControlElement2.Appearance.Hovered.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        AccordionControlElement2.Appearance.Hovered.Options.UseBackColor = True
        AccordionControlElement2.Appearance.Hovered.Options.UseBorderColor = True
        AccordionControlElement2.Appearance.Hovered.Options.UseFont = True
        AccordionControlElement2.Appearance.Normal.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        AccordionControlElement2.Appearance.Normal.Options.UseFont = True
        AccordionControlElement2.Appearance.Pressed.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        AccordionControlElement2.Appearance.Pressed.Options.UseFont = True
        AccordionControlElement2.ImageOptions.Image = My.Resources.Resources.boresume_32x32
        AccordionControlElement2.Name = "AccordionControlElement2"
        AccordionControlElement2.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        AccordionControlElement2.Text = "1. เลือกใบจอง"
        ' 
        ' AccordionControlElement3
        ' 
        AccordionControlElement3.Appearance.Hovered.BackColor = Color.White
        AccordionControlElement3.Appearance.Hovered.BorderColor = Color.White
        AccordionControlElement3.Appearance.Hovered.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        AccordionControlElement3.Appearance.Hovered.Options.UseBackColor = True
        AccordionControlElement3.Appearance.Hovered.Options.UseBorderColor = True
        AccordionControlElement3.Appearance.Hovered.Options.UseFont = True
        AccordionControlElement3.Appearance.Normal.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        AccordionControlElement3.Appearance.Normal.Options.UseFont = True
        AccordionControlElement3.Appearance.Pressed.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        AccordionControlElement3.Appearance.Pressed.Options.UseFont = True
        AccordionControlElement3.ImageOptions.Image = My.Resources.Resources.edit_32x32
        AccordionControlElement3.Name = "AccordionControlElement3"
        AccordionControlElement3.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        AccordionControlElement3.Text = "2. เลือกใบสัญญา"
        ' 
        ' Btn_instalment_Price
        ' 
        Btn_instalment_Price.Appearance.Hovered.BackColor = Color.White
        Btn_instalment_Price.Appearance.Hovered.BorderColor = Color.White
        Btn_instalment_Price.Appearance.Hovered.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Btn_instalment_Price.Appearance.Hovered.Options.UseBackColor = True
        Btn_instalment_Price.Appearance.Hovered.Options.UseBorderColor = True
        Btn_instalment_Price.Appearance.Hovered.Options.UseFont = True
        Btn_instalment_Price.Appearance.Normal.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Btn_instalment_Price.Appearance.Normal.Options.UseFont = True
        Btn_instalment_Price.Appearance.Pressed.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Btn_instalment_Price.Appearance.Pressed.Options.UseFont = True
        Btn_instalment_Price.ImageOptions.Image = My.Resources.Resources.issue_32x32
        Btn_instalment_Price.Name = "Btn_instalment_Price"
        Btn_instalment_Price.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Btn_instalment_Price.Text = "3. เลือกชำระประจำงวด"
        ' 
        ' Btn_Bil_Sale
        ' 
        Btn_Bil_Sale.Appearance.Hovered.BackColor = Color.White
        Btn_Bil_Sale.Appearance.Hovered.BorderColor = Color.White
        Btn_Bil_Sale.Appearance.Hovered.Options.UseBackColor = True
        Btn_Bil_Sale.Appearance.Hovered.Options.UseBorderColor = True
        Btn_Bil_Sale.ImageOptions.Image = My.Resources.Resources.Sale1_32
        Btn_Bil_Sale.Name = "Btn_Bil_Sale"
        Btn_Bil_Sale.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Btn_Bil_Sale.Text = "4. เลือกใบปิดการขาย"
        ' 
        ' SplitterControl1
        ' 
        SplitterControl1.Location = New Point(204, 20)
        SplitterControl1.Name = "SplitterControl1"
        SplitterControl1.Size = New Size(6, 553)
        SplitterControl1.TabIndex = 56
        SplitterControl1.TabStop = False
        ' 
        ' NavigationFrame1
        ' 
        NavigationFrame1.Controls.Add(NavigationPage1)
        NavigationFrame1.Controls.Add(NavigationPage2)
        NavigationFrame1.Controls.Add(NavigationPage3)
        NavigationFrame1.Controls.Add(NavigationPage4)
        NavigationFrame1.Dock = DockStyle.Fill
        NavigationFrame1.Location = New Point(210, 20)
        NavigationFrame1.Name = "NavigationFrame1"
        NavigationFrame1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {NavigationPage1, NavigationPage2, NavigationPage3, NavigationPage4})
        NavigationFrame1.SelectedPage = NavigationPage1
        NavigationFrame1.Size = New Size(1038, 553)
        NavigationFrame1.TabIndex = 57
        NavigationFrame1.Text = "NavigationFrame1"
        ' 
        ' NavigationPage1
        ' 
        NavigationPage1.Caption = "NavigationPage1"
        NavigationPage1.Controls.Add(GroupControl1)
        NavigationPage1.Controls.Add(GroupBox1)
        NavigationPage1.Controls.Add(Lbl_Header_Reservation)
        NavigationPage1.Name = "NavigationPage1"
        NavigationPage1.Size = New Size(1038, 553)
        ' 
        ' GroupControl1
        ' 
        GroupControl1.AppearanceCaption.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GroupControl1.AppearanceCaption.ForeColor = Color.Blue
        GroupControl1.AppearanceCaption.Options.UseFont = True
        GroupControl1.AppearanceCaption.Options.UseForeColor = True
        GroupControl1.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl1.CaptionImageOptions.Image"), Image)
        GroupControl1.Controls.Add(DataGridView1)
        GroupControl1.Dock = DockStyle.Fill
        GroupControl1.Location = New Point(0, 103)
        GroupControl1.Name = "GroupControl1"
        GroupControl1.Size = New Size(1038, 450)
        GroupControl1.TabIndex = 120
        GroupControl1.Text = "รายการใบจอง"
        ' 
        ' DataGridView1
        ' 
        DataGridView1.AllowUserToAddRows = False
        DataGridView1.AllowUserToDeleteRows = False
        DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = SystemColors.Info
        DataGridViewCellStyle1.SelectionBackColor = Color.PaleTurquoise
        DataGridViewCellStyle1.SelectionForeColor = Color.Black
        DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        DataGridView1.BackgroundColor = Color.White
        DataGridViewCellStyle2.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = Color.LightSteelBlue
        DataGridViewCellStyle2.ForeColor = SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = Color.LightSteelBlue
        DataGridViewCellStyle2.SelectionForeColor = SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = DataGridViewTriState.True
        DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        DataGridView1.ColumnHeadersHeight = 30
        DataGridView1.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridView1.Columns.AddRange(New DataGridViewColumn() {Column2, Column8, Column9, Column10, Column11, Column7, Column3, Column4, Column12, Column1})
        DataGridView1.Dock = DockStyle.Fill
        DataGridView1.EnableHeadersVisualStyles = False
        DataGridView1.Location = New Point(2, 23)
        DataGridView1.Name = "DataGridView1"
        DataGridView1.ReadOnly = True
        DataGridViewCellStyle3.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = SystemColors.Control
        DataGridViewCellStyle3.ForeColor = SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = DataGridViewTriState.True
        DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        DataGridView1.RowHeadersVisible = False
        DataGridViewCellStyle4.SelectionBackColor = Color.PaleTurquoise
        DataGridViewCellStyle4.SelectionForeColor = Color.Black
        DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle4
        DataGridView1.SelectionMode = DataGridViewSelectionMode.CellSelect
        DataGridView1.Size = New Size(1034, 425)
        DataGridView1.TabIndex = 0
        ' 
        ' Column2
        ' 
        DataGridViewCellStyle5.Alignment = DataGridViewContentAlignment.MiddleCenter
        Column2.DefaultCellStyle = DataGridViewCellStyle5
        Column2.FillWeight = 40F
        Column2.HeaderText = "*"
        Column2.Name = "Column2"
        Column2.ReadOnly = True
        ' 
        ' Column8
        ' 
        Column8.FillWeight = 80F
        Column8.HeaderText = "วันที่จอง"
        Column8.Name = "Column8"
        Column8.ReadOnly = True
        ' 
        ' Column9
        ' 
        Column9.HeaderText = "โครงการ"
        Column9.Name = "Column9"
        Column9.ReadOnly = True
        ' 
        ' Column10
        ' 
        Column10.HeaderText = "ชื่อบ้าน"
        Column10.Name = "Column10"
        Column10.ReadOnly = True
        ' 
        ' Column11
        ' 
        Column11.HeaderText = "ชนิด/ประเภท"
        Column11.Name = "Column11"
        Column11.ReadOnly = True
        ' 
        ' Column7
        ' 
        Column7.HeaderText = "เลขที่ใบจอง"
        Column7.Name = "Column7"
        Column7.ReadOnly = True
        ' 
        ' Column3
        ' 
        Column3.HeaderText = "รหัสลูกค้า"
        Column3.Name = "Column3"
        Column3.ReadOnly = True
        ' 
        ' Column4
        ' 
        Column4.HeaderText = "ชื่อ - นามสกุล"
        Column4.Name = "Column4"
        Column4.ReadOnly = True
        ' 
        ' Column12
        ' 
        DataGridViewCellStyle6.Alignment = DataGridViewContentAlignment.MiddleRight
        Column12.DefaultCellStyle = DataGridViewCellStyle6
        Column12.HeaderText = "ค่าจอง"
        Column12.Name = "Column12"
        Column12.ReadOnly = True
        ' 
        ' Column1
        ' 
        DataGridViewCellStyle7.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DataGridViewCellStyle7.ForeColor = Color.Blue
        Column1.DefaultCellStyle = DataGridViewCellStyle7
        Column1.FillWeight = 80F
        Column1.FlatStyle = FlatStyle.Flat
        Column1.HeaderText = "เลือก"
        Column1.Name = "Column1"
        Column1.ReadOnly = True
        Column1.Text = "เลือก"
        Column1.UseColumnTextForButtonValue = True
        ' 
        ' GroupBox1
        ' 
        GroupBox1.Controls.Add(Label4)
        GroupBox1.Controls.Add(Combo_Status_Reservation)
        GroupBox1.Controls.Add(LabelControl1)
        GroupBox1.Controls.Add(Btn_Search)
        GroupBox1.Controls.Add(LabelControl3)
        GroupBox1.Controls.Add(LabelControl2)
        GroupBox1.Controls.Add(DateTimePicker2)
        GroupBox1.Controls.Add(DateTimePicker1)
        GroupBox1.Controls.Add(TextEdit1)
        GroupBox1.Dock = DockStyle.Top
        GroupBox1.Location = New Point(0, 20)
        GroupBox1.Margin = New Padding(3, 2, 3, 2)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Padding = New Padding(3, 2, 3, 2)
        GroupBox1.Size = New Size(1038, 83)
        GroupBox1.TabIndex = 68
        GroupBox1.TabStop = False
        GroupBox1.Text = " ค้นหาข้อมูล"
        ' 
        ' Label4
        ' 
        Label4.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Label4.AutoSize = True
        Label4.Location = New Point(939, 9)
        Label4.Name = "Label4"
        Label4.Size = New Size(93, 16)
        Label4.TabIndex = 76
        Label4.Text = "ออกใบเสร็จแล้ว"
        ' 
        ' Combo_Status_Reservation
        ' 
        Combo_Status_Reservation.DropDownStyle = ComboBoxStyle.DropDownList
        Combo_Status_Reservation.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Combo_Status_Reservation.FormattingEnabled = True
        Combo_Status_Reservation.Location = New Point(103, 49)
        Combo_Status_Reservation.Name = "Combo_Status_Reservation"
        Combo_Status_Reservation.Size = New Size(439, 26)
        Combo_Status_Reservation.TabIndex = 74
        ' 
        ' LabelControl1
        ' 
        LabelControl1.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LabelControl1.Appearance.ForeColor = Color.Blue
        LabelControl1.Appearance.Options.UseFont = True
        LabelControl1.Appearance.Options.UseForeColor = True
        LabelControl1.Location = New Point(12, 54)
        LabelControl1.Margin = New Padding(3, 4, 3, 4)
        LabelControl1.Name = "LabelControl1"
        LabelControl1.Size = New Size(80, 16)
        LabelControl1.TabIndex = 73
        LabelControl1.Text = "สถานะใบจอง :"
        ' 
        ' Btn_Search
        ' 
        Btn_Search.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Btn_Search.Appearance.ForeColor = Color.Blue
        Btn_Search.Appearance.Options.UseFont = True
        Btn_Search.Appearance.Options.UseForeColor = True
        Btn_Search.Cursor = Cursors.Hand
        Btn_Search.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Btn_Search.Location = New Point(548, 48)
        Btn_Search.Margin = New Padding(3, 4, 3, 4)
        Btn_Search.Name = "Btn_Search"
        Btn_Search.Size = New Size(83, 27)
        Btn_Search.TabIndex = 72
        Btn_Search.Text = "ค้นหา"
        ' 
        ' LabelControl3
        ' 
        LabelControl3.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LabelControl3.Appearance.ForeColor = Color.Blue
        LabelControl3.Appearance.Options.UseFont = True
        LabelControl3.Appearance.Options.UseForeColor = True
        LabelControl3.Location = New Point(301, 25)
        LabelControl3.Margin = New Padding(3, 4, 3, 4)
        LabelControl3.Name = "LabelControl3"
        LabelControl3.Size = New Size(37, 16)
        LabelControl3.TabIndex = 71
        LabelControl3.Text = "ถึงวันที่"
        ' 
        ' LabelControl2
        ' 
        LabelControl2.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LabelControl2.Appearance.ForeColor = Color.Blue
        LabelControl2.Appearance.Options.UseFont = True
        LabelControl2.Appearance.Options.UseForeColor = True
        LabelControl2.Location = New Point(18, 25)
        LabelControl2.Margin = New Padding(3, 4, 3, 4)
        LabelControl2.Name = "LabelControl2"
        LabelControl2.Size = New Size(74, 16)
        LabelControl2.TabIndex = 70
        LabelControl2.Text = "จากวันที่จอง :"
        ' 
        ' DateTimePicker2
        ' 
        DateTimePicker2.Font = New Font("Tahoma", 10.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DateTimePicker2.Location = New Point(348, 20)
        DateTimePicker2.Margin = New Padding(3, 2, 3, 2)
        DateTimePicker2.Name = "DateTimePicker2"
        DateTimePicker2.Size = New Size(194, 25)
        DateTimePicker2.TabIndex = 69
        ' 
        ' DateTimePicker1
        ' 
        DateTimePicker1.Font = New Font("Tahoma", 10.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DateTimePicker1.Location = New Point(103, 20)
        DateTimePicker1.Margin = New Padding(3, 2, 3, 2)
        DateTimePicker1.Name = "DateTimePicker1"
        DateTimePicker1.Size = New Size(192, 25)
        DateTimePicker1.TabIndex = 68
        ' 
        ' TextEdit1
        ' 
        TextEdit1.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        TextEdit1.EditValue = Nothing
        TextEdit1.Location = New Point(903, 15)
        TextEdit1.Name = "TextEdit1"
        TextEdit1.Properties.Appearance.BackColor = Color.OrangeRed
        TextEdit1.Properties.Appearance.Font = New Font("Tahoma", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TextEdit1.Properties.AutoHeight = True
        TextEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        TextEdit1.Size = New Size(30, 8)
        TextEdit1.TabIndex = 77
        TextEdit1.TabStop = True
        ' 
        ' Lbl_Header_Reservation
        ' 
        Lbl_Header_Reservation.BackColor = Color.FromArgb(CByte(128), CByte(128), CByte(255))
        Lbl_Header_Reservation.Dock = DockStyle.Top
        Lbl_Header_Reservation.Font = New Font("JasmineUPC", 15.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Lbl_Header_Reservation.ForeColor = Color.LavenderBlush
        Lbl_Header_Reservation.ImageAlign = ContentAlignment.TopLeft
        Lbl_Header_Reservation.Location = New Point(0, 0)
        Lbl_Header_Reservation.Name = "Lbl_Header_Reservation"
        Lbl_Header_Reservation.Size = New Size(1038, 20)
        Lbl_Header_Reservation.TabIndex = 55
        Lbl_Header_Reservation.Text = "1. เลือกรายการใบจอง"
        ' 
        ' NavigationPage2
        ' 
        NavigationPage2.Caption = "NavigationPage2"
        NavigationPage2.Controls.Add(GroupControl2)
        NavigationPage2.Controls.Add(GroupBox2)
        NavigationPage2.Controls.Add(Label2)
        NavigationPage2.Name = "NavigationPage2"
        NavigationPage2.Size = New Size(1038, 553)
        ' 
        ' GroupControl2
        ' 
        GroupControl2.AppearanceCaption.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GroupControl2.AppearanceCaption.ForeColor = Color.Blue
        GroupControl2.AppearanceCaption.Options.UseFont = True
        GroupControl2.AppearanceCaption.Options.UseForeColor = True
        GroupControl2.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl2.CaptionImageOptions.Image"), Image)
        GroupControl2.Controls.Add(DataGridView2)
        GroupControl2.Dock = DockStyle.Fill
        GroupControl2.Location = New Point(0, 106)
        GroupControl2.Name = "GroupControl2"
        GroupControl2.Size = New Size(1038, 447)
        GroupControl2.TabIndex = 121
        GroupControl2.Text = "รายการใบสัญญา"
        ' 
        ' DataGridView2
        ' 
        DataGridView2.AllowUserToAddRows = False
        DataGridView2.AllowUserToDeleteRows = False
        DataGridView2.AllowUserToResizeRows = False
        DataGridViewCellStyle8.BackColor = SystemColors.Info
        DataGridViewCellStyle8.SelectionBackColor = Color.PaleTurquoise
        DataGridViewCellStyle8.SelectionForeColor = Color.Black
        DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        DataGridView2.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        DataGridView2.BackgroundColor = Color.White
        DataGridViewCellStyle9.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = Color.LightSteelBlue
        DataGridViewCellStyle9.ForeColor = SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = Color.LightSteelBlue
        DataGridViewCellStyle9.SelectionForeColor = SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = DataGridViewTriState.True
        DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        DataGridView2.ColumnHeadersHeight = 30
        DataGridView2.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridView2.Columns.AddRange(New DataGridViewColumn() {DataGridViewTextBoxColumn1, DataGridViewTextBoxColumn2, DataGridViewTextBoxColumn3, DataGridViewTextBoxColumn4, DataGridViewTextBoxColumn5, DataGridViewTextBoxColumn6, DataGridViewTextBoxColumn7, DataGridViewTextBoxColumn8, DataGridViewTextBoxColumn9, DataGridViewButtonColumn1})
        DataGridView2.Dock = DockStyle.Fill
        DataGridView2.EnableHeadersVisualStyles = False
        DataGridView2.Location = New Point(2, 25)
        DataGridView2.Name = "DataGridView2"
        DataGridView2.ReadOnly = True
        DataGridViewCellStyle10.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = SystemColors.Control
        DataGridViewCellStyle10.ForeColor = SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = DataGridViewTriState.True
        DataGridView2.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        DataGridView2.RowHeadersVisible = False
        DataGridViewCellStyle11.SelectionBackColor = Color.PaleTurquoise
        DataGridViewCellStyle11.SelectionForeColor = Color.Black
        DataGridView2.RowsDefaultCellStyle = DataGridViewCellStyle11
        DataGridView2.SelectionMode = DataGridViewSelectionMode.CellSelect
        DataGridView2.Size = New Size(1034, 420)
        DataGridView2.TabIndex = 0
        ' 
        ' DataGridViewTextBoxColumn1
        ' 
        DataGridViewCellStyle12.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle12
        DataGridViewTextBoxColumn1.FillWeight = 40F
        DataGridViewTextBoxColumn1.HeaderText = "*"
        DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        DataGridViewTextBoxColumn1.ReadOnly = True
        ' 
        ' DataGridViewTextBoxColumn2
        ' 
        DataGridViewTextBoxColumn2.FillWeight = 80F
        DataGridViewTextBoxColumn2.HeaderText = "วันที่สัญญา"
        DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        DataGridViewTextBoxColumn2.ReadOnly = True
        ' 
        ' DataGridViewTextBoxColumn3
        ' 
        DataGridViewTextBoxColumn3.HeaderText = "โครงการ"
        DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        DataGridViewTextBoxColumn3.ReadOnly = True
        ' 
        ' DataGridViewTextBoxColumn4
        ' 
        DataGridViewTextBoxColumn4.HeaderText = "ชื่อบ้าน"
        DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        DataGridViewTextBoxColumn4.ReadOnly = True
        ' 
        ' DataGridViewTextBoxColumn5
        ' 
        DataGridViewTextBoxColumn5.HeaderText = "ชนิด/ประเภท"
        DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        DataGridViewTextBoxColumn5.ReadOnly = True
        ' 
        ' DataGridViewTextBoxColumn6
        ' 
        DataGridViewTextBoxColumn6.HeaderText = "เลขที่ใบสัญญา"
        DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        DataGridViewTextBoxColumn6.ReadOnly = True
        ' 
        ' DataGridViewTextBoxColumn7
        ' 
        DataGridViewTextBoxColumn7.HeaderText = "รหัสลูกค้า"
        DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        DataGridViewTextBoxColumn7.ReadOnly = True
        ' 
        ' DataGridViewTextBoxColumn8
        ' 
        DataGridViewTextBoxColumn8.HeaderText = "ชื่อ - นามสกุล"
        DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        DataGridViewTextBoxColumn8.ReadOnly = True
        ' 
        ' DataGridViewTextBoxColumn9
        ' 
        DataGridViewCellStyle13.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle13
        DataGridViewTextBoxColumn9.HeaderText = "ค่าทำสัญญา-มัดจำ"
        DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        DataGridViewTextBoxColumn9.ReadOnly = True
        ' 
        ' DataGridViewButtonColumn1
        ' 
        DataGridViewCellStyle14.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DataGridViewCellStyle14.ForeColor = Color.Blue
        DataGridViewButtonColumn1.DefaultCellStyle = DataGridViewCellStyle14
        DataGridViewButtonColumn1.FillWeight = 80F
        DataGridViewButtonColumn1.FlatStyle = FlatStyle.Flat
        DataGridViewButtonColumn1.HeaderText = "เลือก"
        DataGridViewButtonColumn1.Name = "DataGridViewButtonColumn1"
        DataGridViewButtonColumn1.ReadOnly = True
        DataGridViewButtonColumn1.Text = "เลือก"
        DataGridViewButtonColumn1.UseColumnTextForButtonValue = True
        ' 
        ' GroupBox2
        ' 
        GroupBox2.Controls.Add(Label3)
        GroupBox2.Controls.Add(ProgressBarControl1)
        GroupBox2.Controls.Add(Combo_Status_Purchase)
        GroupBox2.Controls.Add(LabelControl4)
        GroupBox2.Controls.Add(Btn_search_Data1)
        GroupBox2.Controls.Add(LabelControl5)
        GroupBox2.Controls.Add(LabelControl6)
        GroupBox2.Controls.Add(DateTimePicker4)
        GroupBox2.Controls.Add(DateTimePicker3)
        GroupBox2.Dock = DockStyle.Top
        GroupBox2.Location = New Point(0, 23)
        GroupBox2.Margin = New Padding(3, 2, 3, 2)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Padding = New Padding(3, 2, 3, 2)
        GroupBox2.Size = New Size(1038, 83)
        GroupBox2.TabIndex = 69
        GroupBox2.TabStop = False
        GroupBox2.Text = " ค้นหาข้อมูล"
        ' 
        ' Label3
        ' 
        Label3.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Label3.AutoSize = True
        Label3.Location = New Point(939, 13)
        Label3.Name = "Label3"
        Label3.Size = New Size(93, 16)
        Label3.TabIndex = 78
        Label3.Text = "ออกใบเสร็จแล้ว"
        ' 
        ' ProgressBarControl1
        ' 
        ProgressBarControl1.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        ProgressBarControl1.EditValue = Nothing
        ProgressBarControl1.Location = New Point(903, 19)
        ProgressBarControl1.Name = "ProgressBarControl1"
        ProgressBarControl1.Properties.Appearance.BackColor = Color.OrangeRed
        ProgressBarControl1.Properties.Appearance.Font = New Font("Tahoma", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        ProgressBarControl1.Properties.AutoHeight = True
        ProgressBarControl1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        ProgressBarControl1.Size = New Size(30, 8)
        ProgressBarControl1.TabIndex = 79
        ProgressBarControl1.TabStop = True
        ' 
        ' Combo_Status_Purchase
        ' 
        Combo_Status_Purchase.DropDownStyle = ComboBoxStyle.DropDownList
        Combo_Status_Purchase.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Combo_Status_Purchase.FormattingEnabled = True
        Combo_Status_Purchase.Location = New Point(114, 51)
        Combo_Status_Purchase.Name = "Combo_Status_Purchase"
        Combo_Status_Purchase.Size = New Size(439, 26)
        Combo_Status_Purchase.TabIndex = 74
        ' 
        ' LabelControl4
        ' 
        LabelControl4.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LabelControl4.Appearance.ForeColor = Color.Blue
        LabelControl4.Appearance.Options.UseFont = True
        LabelControl4.Appearance.Options.UseForeColor = True
        LabelControl4.Location = New Point(12, 56)
        LabelControl4.Margin = New Padding(3, 4, 3, 4)
        LabelControl4.Name = "LabelControl4"
        LabelControl4.Size = New Size(95, 16)
        LabelControl4.TabIndex = 73
        LabelControl4.Text = "สถานะใบสัญญา :"
        ' 
        ' Btn_search_Data1
        ' 
        Btn_search_Data1.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Btn_search_Data1.Appearance.ForeColor = Color.Blue
        Btn_search_Data1.Appearance.Options.UseFont = True
        Btn_search_Data1.Appearance.Options.UseForeColor = True
        Btn_search_Data1.Cursor = Cursors.Hand
        Btn_search_Data1.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Btn_search_Data1.Location = New Point(559, 50)
        Btn_search_Data1.Margin = New Padding(3, 4, 3, 4)
        Btn_search_Data1.Name = "Btn_search_Data1"
        Btn_search_Data1.Size = New Size(83, 27)
        Btn_search_Data1.TabIndex = 72
        Btn_search_Data1.Text = "ค้นหา"
        ' 
        ' LabelControl5
        ' 
        LabelControl5.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LabelControl5.Appearance.ForeColor = Color.Blue
        LabelControl5.Appearance.Options.UseFont = True
        LabelControl5.Appearance.Options.UseForeColor = True
        LabelControl5.Location = New Point(312, 25)
        LabelControl5.Margin = New Padding(3, 4, 3, 4)
        LabelControl5.Name = "LabelControl5"
        LabelControl5.Size = New Size(37, 16)
        LabelControl5.TabIndex = 71
        LabelControl5.Text = "ถึงวันที่"
        ' 
        ' LabelControl6
        ' 
        LabelControl6.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LabelControl6.Appearance.ForeColor = Color.Blue
        LabelControl6.Appearance.Options.UseFont = True
        LabelControl6.Appearance.Options.UseForeColor = True
        LabelControl6.Location = New Point(18, 25)
        LabelControl6.Margin = New Padding(3, 4, 3, 4)
        LabelControl6.Name = "LabelControl6"
        LabelControl6.Size = New Size(89, 16)
        LabelControl6.TabIndex = 70
        LabelControl6.Text = "จากวันที่สัญญา :"
        ' 
        ' DateTimePicker4
        ' 
        DateTimePicker4.Font = New Font("Tahoma", 10.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DateTimePicker4.Location = New Point(359, 20)
        DateTimePicker4.Margin = New Padding(3, 2, 3, 2)
        DateTimePicker4.Name = "DateTimePicker4"
        DateTimePicker4.Size = New Size(194, 25)
        DateTimePicker4.TabIndex = 69
        ' 
        ' DateTimePicker3
        ' 
        DateTimePicker3.Font = New Font("Tahoma", 10.8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DateTimePicker3.Location = New Point(114, 20)
        DateTimePicker3.Margin = New Padding(3, 2, 3, 2)
        DateTimePicker3.Name = "DateTimePicker3"
        DateTimePicker3.Size = New Size(192, 25)
        DateTimePicker3.TabIndex = 68
        ' 
        ' Label2
        ' 
        Label2.BackColor = Color.FromArgb(CByte(128), CByte(128), CByte(255))
        Label2.Dock = DockStyle.Top
        Label2.Font = New Font("JasmineUPC", 18F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label2.ForeColor = Color.LavenderBlush
        Label2.ImageAlign = ContentAlignment.TopLeft
        Label2.Location = New Point(0, 0)
        Label2.Name = "Label2"
        Label2.Size = New Size(1038, 23)
        Label2.TabIndex = 55
        Label2.Text = "2. เลือกรายการใบสัญญา"
        ' 
        ' NavigationPage3
        ' 
        NavigationPage3.Caption = "NavigationPage3"
        NavigationPage3.Controls.Add(GroupControl3)
        NavigationPage3.Controls.Add(GroupBox3)
        NavigationPage3.Controls.Add(Label1)
        NavigationPage3.Name = "NavigationPage3"
        NavigationPage3.Size = New Size(1038, 553)
        ' 
        ' GroupControl3
        ' 
        GroupControl3.AppearanceCaption.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GroupControl3.AppearanceCaption.ForeColor = Color.Blue
        GroupControl3.AppearanceCaption.Options.UseFont = True
        GroupControl3.AppearanceCaption.Options.UseForeColor = True
        GroupControl3.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl3.CaptionImageOptions.Image"), Image)
        GroupControl3.Controls.Add(DataGridView3)
        GroupControl3.Dock = DockStyle.Fill
        GroupControl3.Location = New Point(0, 84)
        GroupControl3.Name = "GroupControl3"
        GroupControl3.Size = New Size(1038, 469)
        GroupControl3.TabIndex = 122
        GroupControl3.Text = "รายการงวดชำระ"
        ' 
        ' DataGridView3
        ' 
        DataGridView3.AllowUserToAddRows = False
        DataGridView3.AllowUserToDeleteRows = False
        DataGridView3.AllowUserToResizeRows = False
        DataGridViewCellStyle15.BackColor = SystemColors.Info
        DataGridViewCellStyle15.SelectionBackColor = Color.PaleTurquoise
        DataGridViewCellStyle15.SelectionForeColor = Color.Black
        DataGridView3.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle15
        DataGridView3.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        DataGridView3.BackgroundColor = Color.White
        DataGridViewCellStyle16.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = Color.LightSteelBlue
        DataGridViewCellStyle16.ForeColor = SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = Color.LightSteelBlue
        DataGridViewCellStyle16.SelectionForeColor = SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = DataGridViewTriState.True
        DataGridView3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle16
        DataGridView3.ColumnHeadersHeight = 30
        DataGridView3.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridView3.Columns.AddRange(New DataGridViewColumn() {DataGridViewTextBoxColumn10, DataGridViewTextBoxColumn12, DataGridViewTextBoxColumn13, DataGridViewTextBoxColumn14, DataGridViewTextBoxColumn15, DataGridViewTextBoxColumn16, DataGridViewTextBoxColumn17, Column5, DataGridViewTextBoxColumn11, DataGridViewTextBoxColumn18, DataGridViewButtonColumn2})
        DataGridView3.Dock = DockStyle.Fill
        DataGridView3.EnableHeadersVisualStyles = False
        DataGridView3.Location = New Point(2, 25)
        DataGridView3.Name = "DataGridView3"
        DataGridView3.ReadOnly = True
        DataGridViewCellStyle17.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = SystemColors.Control
        DataGridViewCellStyle17.ForeColor = SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = DataGridViewTriState.True
        DataGridView3.RowHeadersDefaultCellStyle = DataGridViewCellStyle17
        DataGridView3.RowHeadersVisible = False
        DataGridViewCellStyle18.SelectionBackColor = Color.PaleTurquoise
        DataGridViewCellStyle18.SelectionForeColor = Color.Black
        DataGridView3.RowsDefaultCellStyle = DataGridViewCellStyle18
        DataGridView3.SelectionMode = DataGridViewSelectionMode.CellSelect
        DataGridView3.Size = New Size(1034, 442)
        DataGridView3.TabIndex = 0
        ' 
        ' DataGridViewTextBoxColumn10
        ' 
        DataGridViewCellStyle19.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle19
        DataGridViewTextBoxColumn10.FillWeight = 40F
        DataGridViewTextBoxColumn10.HeaderText = "*"
        DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        DataGridViewTextBoxColumn10.ReadOnly = True
        ' 
        ' DataGridViewTextBoxColumn12
        ' 
        DataGridViewTextBoxColumn12.HeaderText = "โครงการ"
        DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        DataGridViewTextBoxColumn12.ReadOnly = True
        ' 
        ' DataGridViewTextBoxColumn13
        ' 
        DataGridViewTextBoxColumn13.HeaderText = "ชื่อบ้าน"
        DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        DataGridViewTextBoxColumn13.ReadOnly = True
        ' 
        ' DataGridViewTextBoxColumn14
        ' 
        DataGridViewTextBoxColumn14.HeaderText = "ชนิด/ประเภท"
        DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        DataGridViewTextBoxColumn14.ReadOnly = True
        ' 
        ' DataGridViewTextBoxColumn15
        ' 
        DataGridViewTextBoxColumn15.HeaderText = "เลขที่ใบสัญญา"
        DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        DataGridViewTextBoxColumn15.ReadOnly = True
        ' 
        ' DataGridViewTextBoxColumn16
        ' 
        DataGridViewTextBoxColumn16.HeaderText = "รหัสลูกค้า"
        DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        DataGridViewTextBoxColumn16.ReadOnly = True
        ' 
        ' DataGridViewTextBoxColumn17
        ' 
        DataGridViewTextBoxColumn17.HeaderText = "ชื่อ - นามสกุล"
        DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        DataGridViewTextBoxColumn17.ReadOnly = True
        ' 
        ' Column5
        ' 
        DataGridViewCellStyle20.Alignment = DataGridViewContentAlignment.MiddleCenter
        Column5.DefaultCellStyle = DataGridViewCellStyle20
        Column5.HeaderText = "งวดที่"
        Column5.Name = "Column5"
        Column5.ReadOnly = True
        ' 
        ' DataGridViewTextBoxColumn11
        ' 
        DataGridViewTextBoxColumn11.FillWeight = 80F
        DataGridViewTextBoxColumn11.HeaderText = "วันที่ต้องชำระ"
        DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        DataGridViewTextBoxColumn11.ReadOnly = True
        ' 
        ' DataGridViewTextBoxColumn18
        ' 
        DataGridViewCellStyle21.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle21
        DataGridViewTextBoxColumn18.HeaderText = "ค่าผ่อนชำระ"
        DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        DataGridViewTextBoxColumn18.ReadOnly = True
        ' 
        ' DataGridViewButtonColumn2
        ' 
        DataGridViewCellStyle22.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DataGridViewCellStyle22.ForeColor = Color.Blue
        DataGridViewButtonColumn2.DefaultCellStyle = DataGridViewCellStyle22
        DataGridViewButtonColumn2.FillWeight = 80F
        DataGridViewButtonColumn2.FlatStyle = FlatStyle.Flat
        DataGridViewButtonColumn2.HeaderText = "เลือก"
        DataGridViewButtonColumn2.Name = "DataGridViewButtonColumn2"
        DataGridViewButtonColumn2.ReadOnly = True
        DataGridViewButtonColumn2.Text = "เลือก"
        DataGridViewButtonColumn2.UseColumnTextForButtonValue = True
        ' 
        ' GroupBox3
        ' 
        GroupBox3.Controls.Add(Label6)
        GroupBox3.Controls.Add(ProgressBarControl3)
        GroupBox3.Controls.Add(Label5)
        GroupBox3.Controls.Add(ProgressBarControl2)
        GroupBox3.Controls.Add(Combo_Home_Name)
        GroupBox3.Controls.Add(LabelControl8)
        GroupBox3.Controls.Add(Combo_Status_Num_Of_Pay)
        GroupBox3.Controls.Add(LabelControl7)
        GroupBox3.Controls.Add(Btn_search_Data3)
        GroupBox3.Dock = DockStyle.Top
        GroupBox3.Location = New Point(0, 23)
        GroupBox3.Margin = New Padding(3, 2, 3, 2)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Padding = New Padding(3, 2, 3, 2)
        GroupBox3.Size = New Size(1038, 61)
        GroupBox3.TabIndex = 70
        GroupBox3.TabStop = False
        GroupBox3.Text = " ค้นหาข้อมูล"
        ' 
        ' Label6
        ' 
        Label6.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Label6.AutoSize = True
        Label6.Location = New Point(939, 30)
        Label6.Name = "Label6"
        Label6.Size = New Size(88, 16)
        Label6.TabIndex = 80
        Label6.Text = "ปิดการขายแล้ว"
        ' 
        ' ProgressBarControl3
        ' 
        ProgressBarControl3.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        ProgressBarControl3.EditValue = Nothing
        ProgressBarControl3.Location = New Point(903, 36)
        ProgressBarControl3.Name = "ProgressBarControl3"
        ProgressBarControl3.Properties.Appearance.BackColor = Color.LimeGreen
        ProgressBarControl3.Properties.Appearance.Font = New Font("Tahoma", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        ProgressBarControl3.Properties.AutoHeight = True
        ProgressBarControl3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        ProgressBarControl3.Size = New Size(30, 8)
        ProgressBarControl3.TabIndex = 81
        ProgressBarControl3.TabStop = True
        ' 
        ' Label5
        ' 
        Label5.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Label5.AutoSize = True
        Label5.Location = New Point(939, 13)
        Label5.Name = "Label5"
        Label5.Size = New Size(93, 16)
        Label5.TabIndex = 78
        Label5.Text = "ออกใบเสร็จแล้ว"
        ' 
        ' ProgressBarControl2
        ' 
        ProgressBarControl2.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        ProgressBarControl2.EditValue = Nothing
        ProgressBarControl2.Location = New Point(903, 19)
        ProgressBarControl2.Name = "ProgressBarControl2"
        ProgressBarControl2.Properties.Appearance.BackColor = Color.OrangeRed
        ProgressBarControl2.Properties.Appearance.Font = New Font("Tahoma", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        ProgressBarControl2.Properties.AutoHeight = True
        ProgressBarControl2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        ProgressBarControl2.Size = New Size(30, 8)
        ProgressBarControl2.TabIndex = 79
        ProgressBarControl2.TabStop = True
        ' 
        ' Combo_Home_Name
        ' 
        Combo_Home_Name.DropDownStyle = ComboBoxStyle.DropDownList
        Combo_Home_Name.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Combo_Home_Name.FormattingEnabled = True
        Combo_Home_Name.Location = New Point(81, 22)
        Combo_Home_Name.Name = "Combo_Home_Name"
        Combo_Home_Name.Size = New Size(175, 26)
        Combo_Home_Name.TabIndex = 76
        ' 
        ' LabelControl8
        ' 
        LabelControl8.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LabelControl8.Appearance.ForeColor = Color.Blue
        LabelControl8.Appearance.Options.UseFont = True
        LabelControl8.Appearance.Options.UseForeColor = True
        LabelControl8.Location = New Point(28, 28)
        LabelControl8.Margin = New Padding(3, 4, 3, 4)
        LabelControl8.Name = "LabelControl8"
        LabelControl8.Size = New Size(47, 16)
        LabelControl8.TabIndex = 75
        LabelControl8.Text = "ชื่อบ้าน :"
        ' 
        ' Combo_Status_Num_Of_Pay
        ' 
        Combo_Status_Num_Of_Pay.DropDownStyle = ComboBoxStyle.DropDownList
        Combo_Status_Num_Of_Pay.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Combo_Status_Num_Of_Pay.FormattingEnabled = True
        Combo_Status_Num_Of_Pay.Location = New Point(374, 23)
        Combo_Status_Num_Of_Pay.Name = "Combo_Status_Num_Of_Pay"
        Combo_Status_Num_Of_Pay.Size = New Size(285, 26)
        Combo_Status_Num_Of_Pay.TabIndex = 74
        ' 
        ' LabelControl7
        ' 
        LabelControl7.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LabelControl7.Appearance.ForeColor = Color.Blue
        LabelControl7.Appearance.Options.UseFont = True
        LabelControl7.Appearance.Options.UseForeColor = True
        LabelControl7.Location = New Point(272, 28)
        LabelControl7.Margin = New Padding(3, 4, 3, 4)
        LabelControl7.Name = "LabelControl7"
        LabelControl7.Size = New Size(91, 16)
        LabelControl7.TabIndex = 73
        LabelControl7.Text = "สถานะการชำระ :"
        ' 
        ' Btn_search_Data3
        ' 
        Btn_search_Data3.Appearance.Font = New Font("Tahoma", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Btn_search_Data3.Appearance.ForeColor = Color.Blue
        Btn_search_Data3.Appearance.Options.UseFont = True
        Btn_search_Data3.Appearance.Options.UseForeColor = True
        Btn_search_Data3.Cursor = Cursors.Hand
        Btn_search_Data3.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Btn_search_Data3.Location = New Point(674, 22)
        Btn_search_Data3.Margin = New Padding(3, 4, 3, 4)
        Btn_search_Data3.Name = "Btn_search_Data3"
        Btn_search_Data3.Size = New Size(83, 27)
        Btn_search_Data3.TabIndex = 72
        Btn_search_Data3.Text = "Reset"
        ' 
        ' Label1
        ' 
        Label1.BackColor = Color.FromArgb(CByte(128), CByte(128), CByte(255))
        Label1.Dock = DockStyle.Top
        Label1.Font = New Font("JasmineUPC", 18F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label1.ForeColor = Color.LavenderBlush
        Label1.ImageAlign = ContentAlignment.TopLeft
        Label1.Location = New Point(0, 0)
        Label1.Name = "Label1"
        Label1.Size = New Size(1038, 23)
        Label1.TabIndex = 56
        Label1.Text = "3. เลือกรายการงวดที่ต้องชำระ"
        ' 
        ' NavigationPage4
        ' 
        NavigationPage4.Caption = "NavigationPage4"
        NavigationPage4.Controls.Add(GroupControl4)
        NavigationPage4.Controls.Add(GroupBox4)
        NavigationPage4.Controls.Add(Label7)
        NavigationPage4.Name = "NavigationPage4"
        NavigationPage4.Size = New Size(1038, 553)
        ' 
        ' GroupControl4
        ' 
        GroupControl4.AppearanceCaption.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GroupControl4.AppearanceCaption.ForeColor = Color.Blue
        GroupControl4.AppearanceCaption.Options.UseFont = True
        GroupControl4.AppearanceCaption.Options.UseForeColor = True
        GroupControl4.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl4.CaptionImageOptions.Image"), Image)
        GroupControl4.Controls.Add(DataGridView4)
        GroupControl4.Dock = DockStyle.Fill
        GroupControl4.Location = New Point(0, 79)
        GroupControl4.Name = "GroupControl4"
        GroupControl4.Size = New Size(1038, 474)
        GroupControl4.TabIndex = 123
        GroupControl4.Text = "รายการใบปิดการขาย"
        ' 
        ' DataGridView4
        ' 
        DataGridView4.AllowUserToAddRows = False
        DataGridView4.AllowUserToDeleteRows = False
        DataGridView4.AllowUserToResizeRows = False
        DataGridViewCellStyle23.BackColor = SystemColors.Info
        DataGridViewCellStyle23.SelectionBackColor = Color.PaleTurquoise
        DataGridViewCellStyle23.SelectionForeColor = Color.Black
        DataGridView4.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle23
        DataGridView4.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        DataGridView4.BackgroundColor = Color.White
        DataGridViewCellStyle24.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = Color.LightSteelBlue
        DataGridViewCellStyle24.ForeColor = SystemColors.WindowText
        DataGridViewCellStyle24.SelectionBackColor = Color.LightSteelBlue
        DataGridViewCellStyle24.SelectionForeColor = SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = DataGridViewTriState.True
        DataGridView4.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle24
        DataGridView4.ColumnHeadersHeight = 30
        DataGridView4.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridView4.Columns.AddRange(New DataGridViewColumn() {DataGridViewTextBoxColumn19, DataGridViewTextBoxColumn20, DataGridViewTextBoxColumn21, DataGridViewTextBoxColumn22, DataGridViewTextBoxColumn23, DataGridViewTextBoxColumn24, DataGridViewTextBoxColumn25, DataGridViewTextBoxColumn26, DataGridViewTextBoxColumn27, DataGridViewTextBoxColumn28, DataGridViewButtonColumn3})
        DataGridView4.Dock = DockStyle.Fill
        DataGridView4.EnableHeadersVisualStyles = False
        DataGridView4.Location = New Point(2, 25)
        DataGridView4.Name = "DataGridView4"
        DataGridView4.ReadOnly = True
        DataGridViewCellStyle25.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = SystemColors.Control
        DataGridViewCellStyle25.ForeColor = SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = DataGridViewTriState.True
        DataGridView4.RowHeadersDefaultCellStyle = DataGridViewCellStyle25
        DataGridView4.RowHeadersVisible = False
        DataGridViewCellStyle26.SelectionBackColor = Color.PaleTurquoise
        DataGridViewCellStyle26.SelectionForeColor = Color.Black
        DataGridView4.RowsDefaultCellStyle = DataGridViewCellStyle26
        DataGridView4.SelectionMode = DataGridViewSelectionMode.CellSelect
        DataGridView4.Size = New Size(1034, 447)
        DataGridView4.TabIndex = 0
        ' 
        ' DataGridViewTextBoxColumn19
        ' 
        DataGridViewCellStyle27.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle27
        DataGridViewTextBoxColumn19.FillWeight = 40F
        DataGridViewTextBoxColumn19.HeaderText = "*"
        DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        DataGridViewTextBoxColumn19.ReadOnly = True
        ' 
        ' DataGridViewTextBoxColumn20
        ' 
        DataGridViewTextBoxColumn20.HeaderText = "โครงการ"
        DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        DataGridViewTextBoxColumn20.ReadOnly = True
        ' 
        ' DataGridViewTextBoxColumn21
        ' 
        DataGridViewTextBoxColumn21.HeaderText = "ชื่อบ้าน"
        DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        DataGridViewTextBoxColumn21.ReadOnly = True
        ' 
        ' DataGridViewTextBoxColumn22
        ' 
        DataGridViewTextBoxColumn22.HeaderText = "ชนิด/ประเภท"
        DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        DataGridViewTextBoxColumn22.ReadOnly = True
        ' 
        ' DataGridViewTextBoxColumn23
        ' 
        DataGridViewTextBoxColumn23.HeaderText = "เลขที่ใบสัญญา"
        DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        DataGridViewTextBoxColumn23.ReadOnly = True
        ' 
        ' DataGridViewTextBoxColumn24
        ' 
        DataGridViewTextBoxColumn24.HeaderText = "รหัสลูกค้า"
        DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        DataGridViewTextBoxColumn24.ReadOnly = True
        ' 
        ' DataGridViewTextBoxColumn25
        ' 
        DataGridViewTextBoxColumn25.HeaderText = "ชื่อ - นามสกุล"
        DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        DataGridViewTextBoxColumn25.ReadOnly = True
        ' 
        ' DataGridViewTextBoxColumn26
        ' 
        DataGridViewCellStyle28.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle28
        DataGridViewTextBoxColumn26.HeaderText = "เลขบิลขาย"
        DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        DataGridViewTextBoxColumn26.ReadOnly = True
        ' 
        ' DataGridViewTextBoxColumn27
        ' 
        DataGridViewTextBoxColumn27.FillWeight = 80F
        DataGridViewTextBoxColumn27.HeaderText = "วันที่ขาย"
        DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        DataGridViewTextBoxColumn27.ReadOnly = True
        ' 
        ' DataGridViewTextBoxColumn28
        ' 
        DataGridViewCellStyle29.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewTextBoxColumn28.DefaultCellStyle = DataGridViewCellStyle29
        DataGridViewTextBoxColumn28.HeaderText = "ราคารับชำระ"
        DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        DataGridViewTextBoxColumn28.ReadOnly = True
        ' 
        ' DataGridViewButtonColumn3
        ' 
        DataGridViewCellStyle30.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle30.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DataGridViewCellStyle30.ForeColor = Color.Blue
        DataGridViewButtonColumn3.DefaultCellStyle = DataGridViewCellStyle30
        DataGridViewButtonColumn3.FillWeight = 80F
        DataGridViewButtonColumn3.FlatStyle = FlatStyle.Flat
        DataGridViewButtonColumn3.HeaderText = "เลือก"
        DataGridViewButtonColumn3.Name = "DataGridViewButtonColumn3"
        DataGridViewButtonColumn3.ReadOnly = True
        DataGridViewButtonColumn3.Text = "เลือก"
        DataGridViewButtonColumn3.UseColumnTextForButtonValue = True
        ' 
        ' GroupBox4
        ' 
        GroupBox4.Controls.Add(Label9)
        GroupBox4.Controls.Add(ProgressBarControl5)
        GroupBox4.Controls.Add(Combo_Status_Sale)
        GroupBox4.Controls.Add(LabelControl10)
        GroupBox4.Controls.Add(Btn_Reset_Sale)
        GroupBox4.Dock = DockStyle.Top
        GroupBox4.Location = New Point(0, 23)
        GroupBox4.Margin = New Padding(3, 2, 3, 2)
        GroupBox4.Name = "GroupBox4"
        GroupBox4.Padding = New Padding(3, 2, 3, 2)
        GroupBox4.Size = New Size(1038, 56)
        GroupBox4.TabIndex = 71
        GroupBox4.TabStop = False
        GroupBox4.Text = " ค้นหาข้อมูล"
        ' 
        ' Label9
        ' 
        Label9.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Label9.AutoSize = True
        Label9.Location = New Point(939, 13)
        Label9.Name = "Label9"
        Label9.Size = New Size(93, 16)
        Label9.TabIndex = 78
        Label9.Text = "ออกใบเสร็จแล้ว"
        ' 
        ' ProgressBarControl5
        ' 
        ProgressBarControl5.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        ProgressBarControl5.EditValue = Nothing
        ProgressBarControl5.Location = New Point(903, 19)
        ProgressBarControl5.Name = "ProgressBarControl5"
        ProgressBarControl5.Properties.Appearance.BackColor = Color.OrangeRed
        ProgressBarControl5.Properties.Appearance.Font = New Font("Tahoma", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        ProgressBarControl5.Properties.AutoHeight = True
        ProgressBarControl5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        ProgressBarControl5.Size = New Size(30, 8)
        ProgressBarControl5.TabIndex = 79
        ProgressBarControl5.TabStop = True
        ' 
        ' Combo_Status_Sale
        ' 
        Combo_Status_Sale.DropDownStyle = ComboBoxStyle.DropDownList
        Combo_Status_Sale.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Combo_Status_Sale.FormattingEnabled = True
        Combo_Status_Sale.Location = New Point(115, 20)
        Combo_Status_Sale.Name = "Combo_Status_Sale"
        Combo_Status_Sale.Size = New Size(285, 26)
        Combo_Status_Sale.TabIndex = 74
        ' 
        ' LabelControl10
        ' 
        LabelControl10.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LabelControl10.Appearance.ForeColor = Color.Blue
        LabelControl10.Appearance.Options.UseFont = True
        LabelControl10.Appearance.Options.UseForeColor = True
        LabelControl10.Location = New Point(13, 25)
        LabelControl10.Margin = New Padding(3, 4, 3, 4)
        LabelControl10.Name = "LabelControl10"
        LabelControl10.Size = New Size(91, 16)
        LabelControl10.TabIndex = 73
        LabelControl10.Text = "สถานะการชำระ :"
        ' 
        ' Btn_Reset_Sale
        ' 
        Btn_Reset_Sale.Appearance.Font = New Font("Tahoma", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Btn_Reset_Sale.Appearance.ForeColor = Color.Blue
        Btn_Reset_Sale.Appearance.Options.UseFont = True
        Btn_Reset_Sale.Appearance.Options.UseForeColor = True
        Btn_Reset_Sale.Cursor = Cursors.Hand
        Btn_Reset_Sale.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Btn_Reset_Sale.Location = New Point(415, 20)
        Btn_Reset_Sale.Margin = New Padding(3, 4, 3, 4)
        Btn_Reset_Sale.Name = "Btn_Reset_Sale"
        Btn_Reset_Sale.Size = New Size(83, 26)
        Btn_Reset_Sale.TabIndex = 72
        Btn_Reset_Sale.Text = "Reset"
        ' 
        ' Label7
        ' 
        Label7.BackColor = Color.FromArgb(CByte(128), CByte(128), CByte(255))
        Label7.Dock = DockStyle.Top
        Label7.Font = New Font("JasmineUPC", 18F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label7.ForeColor = Color.LavenderBlush
        Label7.ImageAlign = ContentAlignment.TopLeft
        Label7.Location = New Point(0, 0)
        Label7.Name = "Label7"
        Label7.Size = New Size(1038, 23)
        Label7.TabIndex = 57
        Label7.Text = "4. เลือกรายการใบปิดการขาย"
        ' 
        ' frm_invoice_selece_fom_Bil
        ' 
        AutoScaleDimensions = New SizeF(7F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(1248, 573)
        Controls.Add(NavigationFrame1)
        Controls.Add(SplitterControl1)
        Controls.Add(PanelControl1)
        Controls.Add(Lbl_Title)
        Name = "frm_invoice_selece_fom_Bil"
        StartPosition = FormStartPosition.CenterScreen
        Text = " "
        CType(PanelControl1, ComponentModel.ISupportInitialize).EndInit()
        PanelControl1.ResumeLayout(False)
        CType(AccordionControl1, ComponentModel.ISupportInitialize).EndInit()
        CType(NavigationFrame1, ComponentModel.ISupportInitialize).EndInit()
        NavigationFrame1.ResumeLayout(False)
        NavigationPage1.ResumeLayout(False)
        CType(GroupControl1, ComponentModel.ISupportInitialize).EndInit()
        GroupControl1.ResumeLayout(False)
        CType(DataGridView1, ComponentModel.ISupportInitialize).EndInit()
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        CType(TextEdit1.Properties, ComponentModel.ISupportInitialize).EndInit()
        NavigationPage2.ResumeLayout(False)
        CType(GroupControl2, ComponentModel.ISupportInitialize).EndInit()
        GroupControl2.ResumeLayout(False)
        CType(DataGridView2, ComponentModel.ISupportInitialize).EndInit()
        GroupBox2.ResumeLayout(False)
        GroupBox2.PerformLayout()
        CType(ProgressBarControl1.Properties, ComponentModel.ISupportInitialize).EndInit()
        NavigationPage3.ResumeLayout(False)
        CType(GroupControl3, ComponentModel.ISupportInitialize).EndInit()
        GroupControl3.ResumeLayout(False)
        CType(DataGridView3, ComponentModel.ISupportInitialize).EndInit()
        GroupBox3.ResumeLayout(False)
        GroupBox3.PerformLayout()
        CType(ProgressBarControl3.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(ProgressBarControl2.Properties, ComponentModel.ISupportInitialize).EndInit()
        NavigationPage4.ResumeLayout(False)
        CType(GroupControl4, ComponentModel.ISupportInitialize).EndInit()
        GroupControl4.ResumeLayout(False)
        CType(DataGridView4, ComponentModel.ISupportInitialize).EndInit()
        GroupBox4.ResumeLayout(False)
        GroupBox4.PerformLayout()
        CType(ProgressBarControl5.Properties, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub

End Class
