<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_Home_budget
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
        components = New ComponentModel.Container()
        Dim DataGridViewCellStyle1 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Lbl_Title = New Label()
        PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        GridControl1 = New DevExpress.XtraGrid.GridControl()
        GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Panel1 = New Panel()
        LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        ComboProjectName = New ComboBox()
        LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        SearchControl1 = New DevExpress.XtraEditors.SearchControl()
        PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        GroupBox1 = New GroupBox()
        DataGridView1 = New DataGridView()
        Column2 = New DataGridViewTextBoxColumn()
        Column12 = New DataGridViewButtonColumn()
        Column1 = New DataGridViewTextBoxColumn()
        Column3 = New DataGridViewTextBoxColumn()
        Column4 = New DataGridViewTextBoxColumn()
        Column6 = New DataGridViewTextBoxColumn()
        Column13 = New DataGridViewTextBoxColumn()
        Column7 = New DataGridViewTextBoxColumn()
        Column8 = New DataGridViewTextBoxColumn()
        Column5 = New DataGridViewTextBoxColumn()
        Column9 = New DataGridViewTextBoxColumn()
        Panel2 = New Panel()
        txt_home = New TextBox()
        txt_projectName = New TextBox()
        LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        ComboCategory_prd = New ComboBox()
        LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        SearchControl2 = New DevExpress.XtraEditors.SearchControl()
        SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        ContextMenuStrip1 = New ContextMenuStrip(components)
        btn_ad_prd = New ToolStripMenuItem()
        btn_ad_prdCheck = New ToolStripMenuItem()
        btn_ad_prdFormhome = New ToolStripMenuItem()
        Btn_Open_editQty = New ToolStripMenuItem()
        Btn_Delete = New ToolStripMenuItem()
        CType(PanelControl1, ComponentModel.ISupportInitialize).BeginInit()
        PanelControl1.SuspendLayout()
        CType(GridControl1, ComponentModel.ISupportInitialize).BeginInit()
        CType(GridView1, ComponentModel.ISupportInitialize).BeginInit()
        Panel1.SuspendLayout()
        CType(SearchControl1.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(PanelControl2, ComponentModel.ISupportInitialize).BeginInit()
        PanelControl2.SuspendLayout()
        GroupBox1.SuspendLayout()
        CType(DataGridView1, ComponentModel.ISupportInitialize).BeginInit()
        Panel2.SuspendLayout()
        CType(SearchControl2.Properties, ComponentModel.ISupportInitialize).BeginInit()
        ContextMenuStrip1.SuspendLayout()
        SuspendLayout()
        ' 
        ' Lbl_Title
        ' 
        Lbl_Title.BackColor = Color.FromArgb(CByte(128), CByte(128), CByte(255))
        Lbl_Title.Dock = DockStyle.Top
        Lbl_Title.Font = New Font("Tahoma", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(222))
        Lbl_Title.ForeColor = Color.LavenderBlush
        Lbl_Title.ImageAlign = ContentAlignment.TopLeft
        Lbl_Title.Location = New Point(0, 0)
        Lbl_Title.Name = "Lbl_Title"
        Lbl_Title.Size = New Size(1271, 20)
        Lbl_Title.TabIndex = 48
        Lbl_Title.Text = "งบประมาณตัวบ้าน"
        ' 
        ' PanelControl1
        ' 
        PanelControl1.Controls.Add(GridControl1)
        PanelControl1.Controls.Add(Panel1)
        PanelControl1.Dock = DockStyle.Left
        PanelControl1.Location = New Point(0, 20)
        PanelControl1.Name = "PanelControl1"
        PanelControl1.Size = New Size(450, 729)
        PanelControl1.TabIndex = 49
        ' 
        ' GridControl1
        ' 
        GridControl1.Dock = DockStyle.Fill
        GridControl1.EmbeddedNavigator.Margin = New Padding(1, 3, 1, 3)
        GridControl1.Location = New Point(2, 63)
        GridControl1.MainView = GridView1
        GridControl1.Margin = New Padding(1, 3, 1, 3)
        GridControl1.Name = "GridControl1"
        GridControl1.Size = New Size(446, 664)
        GridControl1.TabIndex = 248
        GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {GridView1})
        ' 
        ' GridView1
        ' 
        GridView1.GridControl = GridControl1
        GridView1.Name = "GridView1"
        ' 
        ' Panel1
        ' 
        Panel1.Controls.Add(LabelControl3)
        Panel1.Controls.Add(ComboProjectName)
        Panel1.Controls.Add(LabelControl1)
        Panel1.Controls.Add(SearchControl1)
        Panel1.Dock = DockStyle.Top
        Panel1.Location = New Point(2, 2)
        Panel1.Margin = New Padding(1, 3, 1, 3)
        Panel1.Name = "Panel1"
        Panel1.Size = New Size(446, 61)
        Panel1.TabIndex = 247
        ' 
        ' LabelControl3
        ' 
        LabelControl3.Appearance.ForeColor = Color.Blue
        LabelControl3.Appearance.Options.UseForeColor = True
        LabelControl3.Location = New Point(11, 9)
        LabelControl3.Margin = New Padding(1, 3, 1, 3)
        LabelControl3.Name = "LabelControl3"
        LabelControl3.Size = New Size(46, 16)
        LabelControl3.TabIndex = 337
        LabelControl3.Text = "โครงการ"
        ' 
        ' ComboProjectName
        ' 
        ComboProjectName.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        ComboProjectName.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        ComboProjectName.AutoCompleteSource = AutoCompleteSource.ListItems
        ComboProjectName.BackColor = Color.White
        ComboProjectName.DropDownStyle = ComboBoxStyle.DropDownList
        ComboProjectName.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        ComboProjectName.ForeColor = Color.Black
        ComboProjectName.FormattingEnabled = True
        ComboProjectName.Location = New Point(65, 5)
        ComboProjectName.Margin = New Padding(1, 4, 1, 4)
        ComboProjectName.Name = "ComboProjectName"
        ComboProjectName.Size = New Size(368, 26)
        ComboProjectName.TabIndex = 336
        ' 
        ' LabelControl1
        ' 
        LabelControl1.Appearance.ForeColor = Color.Blue
        LabelControl1.Appearance.Options.UseForeColor = True
        LabelControl1.Location = New Point(27, 37)
        LabelControl1.Margin = New Padding(1, 3, 1, 3)
        LabelControl1.Name = "LabelControl1"
        LabelControl1.Size = New Size(30, 16)
        LabelControl1.TabIndex = 244
        LabelControl1.Text = "ค้นหา"
        ' 
        ' SearchControl1
        ' 
        SearchControl1.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        SearchControl1.Location = New Point(65, 34)
        SearchControl1.Margin = New Padding(1, 3, 1, 3)
        SearchControl1.Name = "SearchControl1"
        SearchControl1.Properties.Appearance.BackColor = SystemColors.Info
        SearchControl1.Properties.Appearance.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        SearchControl1.Properties.Appearance.Options.UseBackColor = True
        SearchControl1.Properties.Appearance.Options.UseFont = True
        SearchControl1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Repository.ClearButton(), New DevExpress.XtraEditors.Repository.SearchButton()})
        SearchControl1.Size = New Size(368, 24)
        SearchControl1.TabIndex = 243
        ' 
        ' PanelControl2
        ' 
        PanelControl2.Controls.Add(GroupBox1)
        PanelControl2.Controls.Add(Panel2)
        PanelControl2.Dock = DockStyle.Fill
        PanelControl2.Location = New Point(450, 20)
        PanelControl2.Name = "PanelControl2"
        PanelControl2.Size = New Size(821, 729)
        PanelControl2.TabIndex = 50
        ' 
        ' GroupBox1
        ' 
        GroupBox1.Controls.Add(DataGridView1)
        GroupBox1.Dock = DockStyle.Fill
        GroupBox1.Location = New Point(2, 65)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New Size(817, 662)
        GroupBox1.TabIndex = 249
        GroupBox1.TabStop = False
        GroupBox1.Text = "รายการวัสดุต้นทุน"
        ' 
        ' DataGridView1
        ' 
        DataGridView1.AllowUserToAddRows = False
        DataGridView1.AllowUserToDeleteRows = False
        DataGridView1.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = Color.LightYellow
        DataGridViewCellStyle1.SelectionBackColor = Color.LightSkyBlue
        DataGridViewCellStyle1.SelectionForeColor = Color.Black
        DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        DataGridView1.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.DisplayedCells
        DataGridView1.BackgroundColor = Color.White
        DataGridViewCellStyle2.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = SystemColors.ActiveCaption
        DataGridViewCellStyle2.Font = New Font("Tahoma", 9.75F)
        DataGridViewCellStyle2.ForeColor = SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = DataGridViewTriState.True
        DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        DataGridView1.ColumnHeadersHeight = 40
        DataGridView1.Columns.AddRange(New DataGridViewColumn() {Column2, Column12, Column1, Column3, Column4, Column6, Column13, Column7, Column8, Column5, Column9})
        DataGridViewCellStyle3.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = SystemColors.Window
        DataGridViewCellStyle3.Font = New Font("Tahoma", 9.75F)
        DataGridViewCellStyle3.ForeColor = Color.Black
        DataGridViewCellStyle3.SelectionBackColor = Color.LightSkyBlue
        DataGridViewCellStyle3.SelectionForeColor = SystemColors.Desktop
        DataGridViewCellStyle3.WrapMode = DataGridViewTriState.[False]
        DataGridView1.DefaultCellStyle = DataGridViewCellStyle3
        DataGridView1.Dock = DockStyle.Fill
        DataGridView1.EnableHeadersVisualStyles = False
        DataGridView1.Location = New Point(3, 19)
        DataGridView1.Margin = New Padding(2, 4, 2, 4)
        DataGridView1.Name = "DataGridView1"
        DataGridView1.ReadOnly = True
        DataGridView1.RowHeadersVisible = False
        DataGridView1.RowHeadersWidth = 30
        DataGridView1.SelectionMode = DataGridViewSelectionMode.CellSelect
        DataGridView1.Size = New Size(811, 640)
        DataGridView1.TabIndex = 1
        ' 
        ' Column2
        ' 
        DataGridViewCellStyle4.Alignment = DataGridViewContentAlignment.MiddleCenter
        Column2.DefaultCellStyle = DataGridViewCellStyle4
        Column2.FillWeight = 50F
        Column2.HeaderText = "h_id"
        Column2.Name = "Column2"
        Column2.ReadOnly = True
        ' 
        ' Column12
        ' 
        DataGridViewCellStyle5.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DataGridViewCellStyle5.ForeColor = Color.Blue
        Column12.DefaultCellStyle = DataGridViewCellStyle5
        Column12.FillWeight = 50F
        Column12.HeaderText = "..."
        Column12.Name = "Column12"
        Column12.ReadOnly = True
        Column12.Text = "..."
        Column12.UseColumnTextForButtonValue = True
        ' 
        ' Column1
        ' 
        DataGridViewCellStyle6.Alignment = DataGridViewContentAlignment.MiddleCenter
        Column1.DefaultCellStyle = DataGridViewCellStyle6
        Column1.FillWeight = 50F
        Column1.HeaderText = "*"
        Column1.Name = "Column1"
        Column1.ReadOnly = True
        ' 
        ' Column3
        ' 
        Column3.HeaderText = "หมวดหมู่วัสดุ"
        Column3.Name = "Column3"
        Column3.ReadOnly = True
        ' 
        ' Column4
        ' 
        Column4.HeaderText = "หมายเลขวัสดุ"
        Column4.Name = "Column4"
        Column4.ReadOnly = True
        ' 
        ' Column6
        ' 
        Column6.HeaderText = "ชื่อวัสดุ"
        Column6.Name = "Column6"
        Column6.ReadOnly = True
        ' 
        ' Column13
        ' 
        DataGridViewCellStyle7.Alignment = DataGridViewContentAlignment.MiddleCenter
        Column13.DefaultCellStyle = DataGridViewCellStyle7
        Column13.HeaderText = "หน่วยนับ"
        Column13.Name = "Column13"
        Column13.ReadOnly = True
        ' 
        ' Column7
        ' 
        DataGridViewCellStyle8.Alignment = DataGridViewContentAlignment.MiddleCenter
        Column7.DefaultCellStyle = DataGridViewCellStyle8
        Column7.HeaderText = "งบประมาณ (จำนวน)"
        Column7.Name = "Column7"
        Column7.ReadOnly = True
        ' 
        ' Column8
        ' 
        DataGridViewCellStyle9.Alignment = DataGridViewContentAlignment.MiddleRight
        Column8.DefaultCellStyle = DataGridViewCellStyle9
        Column8.HeaderText = "งบประมาณ (ราคา)"
        Column8.Name = "Column8"
        Column8.ReadOnly = True
        ' 
        ' Column5
        ' 
        DataGridViewCellStyle10.Alignment = DataGridViewContentAlignment.MiddleCenter
        Column5.DefaultCellStyle = DataGridViewCellStyle10
        Column5.HeaderText = "จำนวนที่เบิกแล้ว"
        Column5.Name = "Column5"
        Column5.ReadOnly = True
        ' 
        ' Column9
        ' 
        DataGridViewCellStyle11.Alignment = DataGridViewContentAlignment.MiddleRight
        Column9.DefaultCellStyle = DataGridViewCellStyle11
        Column9.HeaderText = "รวมต้นทุนที่เบิกแล้ว"
        Column9.Name = "Column9"
        Column9.ReadOnly = True
        ' 
        ' Panel2
        ' 
        Panel2.Controls.Add(txt_home)
        Panel2.Controls.Add(txt_projectName)
        Panel2.Controls.Add(LabelControl6)
        Panel2.Controls.Add(LabelControl5)
        Panel2.Controls.Add(LabelControl2)
        Panel2.Controls.Add(ComboCategory_prd)
        Panel2.Controls.Add(LabelControl4)
        Panel2.Controls.Add(SearchControl2)
        Panel2.Dock = DockStyle.Top
        Panel2.Location = New Point(2, 2)
        Panel2.Margin = New Padding(1, 3, 1, 3)
        Panel2.Name = "Panel2"
        Panel2.Size = New Size(817, 63)
        Panel2.TabIndex = 248
        ' 
        ' txt_home
        ' 
        txt_home.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        txt_home.BackColor = Color.Snow
        txt_home.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        txt_home.Location = New Point(452, 4)
        txt_home.Name = "txt_home"
        txt_home.ReadOnly = True
        txt_home.Size = New Size(355, 26)
        txt_home.TabIndex = 342
        ' 
        ' txt_projectName
        ' 
        txt_projectName.BackColor = Color.Snow
        txt_projectName.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        txt_projectName.Location = New Point(89, 4)
        txt_projectName.Name = "txt_projectName"
        txt_projectName.ReadOnly = True
        txt_projectName.Size = New Size(279, 26)
        txt_projectName.TabIndex = 341
        ' 
        ' LabelControl6
        ' 
        LabelControl6.Appearance.ForeColor = Color.Blue
        LabelControl6.Appearance.Options.UseForeColor = True
        LabelControl6.Location = New Point(406, 9)
        LabelControl6.Margin = New Padding(1, 3, 1, 3)
        LabelControl6.Name = "LabelControl6"
        LabelControl6.Size = New Size(38, 16)
        LabelControl6.TabIndex = 339
        LabelControl6.Text = "ชื่อบ้าน"
        ' 
        ' LabelControl5
        ' 
        LabelControl5.Appearance.ForeColor = Color.Blue
        LabelControl5.Appearance.Options.UseForeColor = True
        LabelControl5.Location = New Point(30, 9)
        LabelControl5.Margin = New Padding(1, 3, 1, 3)
        LabelControl5.Name = "LabelControl5"
        LabelControl5.Size = New Size(46, 16)
        LabelControl5.TabIndex = 338
        LabelControl5.Text = "โครงการ"
        ' 
        ' LabelControl2
        ' 
        LabelControl2.Appearance.ForeColor = Color.Blue
        LabelControl2.Appearance.Options.UseForeColor = True
        LabelControl2.Location = New Point(8, 35)
        LabelControl2.Margin = New Padding(1, 3, 1, 3)
        LabelControl2.Name = "LabelControl2"
        LabelControl2.Size = New Size(68, 16)
        LabelControl2.TabIndex = 337
        LabelControl2.Text = "หมวดหมู่วัสดุ"
        ' 
        ' ComboCategory_prd
        ' 
        ComboCategory_prd.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        ComboCategory_prd.AutoCompleteSource = AutoCompleteSource.ListItems
        ComboCategory_prd.BackColor = Color.White
        ComboCategory_prd.DropDownStyle = ComboBoxStyle.DropDownList
        ComboCategory_prd.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        ComboCategory_prd.ForeColor = Color.Black
        ComboCategory_prd.FormattingEnabled = True
        ComboCategory_prd.Location = New Point(89, 33)
        ComboCategory_prd.Margin = New Padding(1, 4, 1, 4)
        ComboCategory_prd.Name = "ComboCategory_prd"
        ComboCategory_prd.Size = New Size(279, 26)
        ComboCategory_prd.TabIndex = 336
        ' 
        ' LabelControl4
        ' 
        LabelControl4.Appearance.ForeColor = Color.Blue
        LabelControl4.Appearance.Options.UseForeColor = True
        LabelControl4.Location = New Point(414, 37)
        LabelControl4.Margin = New Padding(1, 3, 1, 3)
        LabelControl4.Name = "LabelControl4"
        LabelControl4.Size = New Size(30, 16)
        LabelControl4.TabIndex = 244
        LabelControl4.Text = "ค้นหา"
        ' 
        ' SearchControl2
        ' 
        SearchControl2.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        SearchControl2.Location = New Point(452, 34)
        SearchControl2.Margin = New Padding(1, 3, 1, 3)
        SearchControl2.Name = "SearchControl2"
        SearchControl2.Properties.Appearance.BackColor = SystemColors.Info
        SearchControl2.Properties.Appearance.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        SearchControl2.Properties.Appearance.Options.UseBackColor = True
        SearchControl2.Properties.Appearance.Options.UseFont = True
        SearchControl2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Repository.ClearButton(), New DevExpress.XtraEditors.Repository.SearchButton()})
        SearchControl2.Size = New Size(355, 24)
        SearchControl2.TabIndex = 243
        ' 
        ' SplitterControl1
        ' 
        SplitterControl1.Location = New Point(450, 20)
        SplitterControl1.Name = "SplitterControl1"
        SplitterControl1.Size = New Size(6, 729)
        SplitterControl1.TabIndex = 51
        SplitterControl1.TabStop = False
        ' 
        ' ContextMenuStrip1
        ' 
        ContextMenuStrip1.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        ContextMenuStrip1.Items.AddRange(New ToolStripItem() {btn_ad_prd, Btn_Open_editQty, Btn_Delete})
        ContextMenuStrip1.Name = "ContextMenuStrip1"
        ContextMenuStrip1.Size = New Size(205, 118)
        ' 
        ' btn_ad_prd
        ' 
        btn_ad_prd.DropDownItems.AddRange(New ToolStripItem() {btn_ad_prdCheck, btn_ad_prdFormhome})
        btn_ad_prd.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        btn_ad_prd.ForeColor = Color.Blue
        btn_ad_prd.Image = My.Resources.Resources.buy_32x321
        btn_ad_prd.ImageScaling = ToolStripItemImageScaling.None
        btn_ad_prd.Name = "btn_ad_prd"
        btn_ad_prd.Size = New Size(204, 38)
        btn_ad_prd.Text = "1.+เพิ่มต้นทุนวัสดุ"
        ' 
        ' btn_ad_prdCheck
        ' 
        btn_ad_prdCheck.ForeColor = Color.Blue
        btn_ad_prdCheck.Image = My.Resources.Resources.checkbuttons_32x32
        btn_ad_prdCheck.ImageScaling = ToolStripItemImageScaling.None
        btn_ad_prdCheck.Name = "btn_ad_prdCheck"
        btn_ad_prdCheck.Size = New Size(224, 38)
        btn_ad_prdCheck.Text = "1.เลือกรายการ"
        ' 
        ' btn_ad_prdFormhome
        ' 
        btn_ad_prdFormhome.ForeColor = Color.Blue
        btn_ad_prdFormhome.Image = My.Resources.Resources.home_16x16
        btn_ad_prdFormhome.ImageScaling = ToolStripItemImageScaling.None
        btn_ad_prdFormhome.Name = "btn_ad_prdFormhome"
        btn_ad_prdFormhome.Size = New Size(224, 38)
        btn_ad_prdFormhome.Text = "2.งบต้นทุนจากตัวบ้าน"
        ' 
        ' Btn_Open_editQty
        ' 
        Btn_Open_editQty.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Btn_Open_editQty.ForeColor = Color.Blue
        Btn_Open_editQty.Image = My.Resources.Resources.edit_32x32
        Btn_Open_editQty.ImageScaling = ToolStripItemImageScaling.None
        Btn_Open_editQty.Name = "Btn_Open_editQty"
        Btn_Open_editQty.Size = New Size(204, 38)
        Btn_Open_editQty.Text = "2.แก้ไขจำนวน"
        ' 
        ' Btn_Delete
        ' 
        Btn_Delete.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Btn_Delete.ForeColor = Color.Red
        Btn_Delete.Image = My.Resources.Resources.clear_32x32
        Btn_Delete.ImageScaling = ToolStripItemImageScaling.None
        Btn_Delete.Name = "Btn_Delete"
        Btn_Delete.Size = New Size(204, 38)
        Btn_Delete.Text = "3.ลบรายการออก"
        ' 
        ' frm_Home_budget
        ' 
        AutoScaleDimensions = New SizeF(7F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(1271, 749)
        Controls.Add(SplitterControl1)
        Controls.Add(PanelControl2)
        Controls.Add(PanelControl1)
        Controls.Add(Lbl_Title)
        Name = "frm_Home_budget"
        Text = "งบประมาณตัวบ้าน"
        CType(PanelControl1, ComponentModel.ISupportInitialize).EndInit()
        PanelControl1.ResumeLayout(False)
        CType(GridControl1, ComponentModel.ISupportInitialize).EndInit()
        CType(GridView1, ComponentModel.ISupportInitialize).EndInit()
        Panel1.ResumeLayout(False)
        Panel1.PerformLayout()
        CType(SearchControl1.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(PanelControl2, ComponentModel.ISupportInitialize).EndInit()
        PanelControl2.ResumeLayout(False)
        GroupBox1.ResumeLayout(False)
        CType(DataGridView1, ComponentModel.ISupportInitialize).EndInit()
        Panel2.ResumeLayout(False)
        Panel2.PerformLayout()
        CType(SearchControl2.Properties, ComponentModel.ISupportInitialize).EndInit()
        ContextMenuStrip1.ResumeLayout(False)
        ResumeLayout(False)
    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents Panel1 As Panel
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboProjectName As ComboBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SearchControl1 As DevExpress.XtraEditors.SearchControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Panel2 As Panel
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboCategory_prd As ComboBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SearchControl2 As DevExpress.XtraEditors.SearchControl
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents txt_projectName As TextBox
    Friend WithEvents txt_home As TextBox
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Btn_Open_editQty As ToolStripMenuItem
    Friend WithEvents Btn_Delete As ToolStripMenuItem
    Friend WithEvents btn_ad_prd As ToolStripMenuItem
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column12 As DataGridViewButtonColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents Column13 As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewTextBoxColumn
    Friend WithEvents btn_ad_prdCheck As ToolStripMenuItem
    Friend WithEvents btn_ad_prdFormhome As ToolStripMenuItem
End Class
