<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_target_week_Check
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.btn_ad_target_name = New DevExpress.XtraEditors.CheckButton()
        Me.SearchControl1 = New DevExpress.XtraEditors.SearchControl()
        Me.Btn_Print = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_group_Name = New System.Windows.Forms.ComboBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Search = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.ComboBox_status = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_ad_task_new = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_edit_task = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_delete_task = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_post_message = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Btn_ad_task = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.SearchControl2 = New DevExpress.XtraEditors.SearchControl()
        Me.ContextMenuStrip1_target = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_adNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Edit_target = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Delete_target = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip3_prit = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_print_target_name = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_print_task = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.SearchControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBox_status.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.SearchControl2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1_target.SuspendLayout()
        Me.ContextMenuStrip3_prit.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GridControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 74)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1260, 296)
        Me.PanelControl1.TabIndex = 0
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.GridControl1.Location = New System.Drawing.Point(2, 2)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1256, 292)
        Me.GridControl1.TabIndex = 248
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ActiveBorder
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(2, 2)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 25
        Me.DataGridView1.Size = New System.Drawing.Size(1256, 252)
        Me.DataGridView1.TabIndex = 0
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.btn_ad_target_name)
        Me.PanelControl2.Controls.Add(Me.SearchControl1)
        Me.PanelControl2.Controls.Add(Me.Btn_Print)
        Me.PanelControl2.Controls.Add(Me.LabelControl5)
        Me.PanelControl2.Controls.Add(Me.Combo_group_Name)
        Me.PanelControl2.Controls.Add(Me.LabelControl4)
        Me.PanelControl2.Controls.Add(Me.Btn_Search)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Controls.Add(Me.DateTimePicker2)
        Me.PanelControl2.Controls.Add(Me.DateTimePicker1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1260, 74)
        Me.PanelControl2.TabIndex = 1
        '
        'btn_ad_target_name
        '
        Me.btn_ad_target_name.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ad_target_name.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_ad_target_name.Appearance.Options.UseFont = True
        Me.btn_ad_target_name.Appearance.Options.UseForeColor = True
        Me.btn_ad_target_name.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_ad_target_name.ImageOptions.Image = Global.ElvoVio._0._0.My.Resources.Resources.switchtimescalesto_16x162
        Me.btn_ad_target_name.Location = New System.Drawing.Point(89, 40)
        Me.btn_ad_target_name.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.btn_ad_target_name.Name = "btn_ad_target_name"
        Me.btn_ad_target_name.Size = New System.Drawing.Size(169, 26)
        Me.btn_ad_target_name.TabIndex = 319
        Me.btn_ad_target_name.Text = "+ เพิ่มหัวข้อเป้าหมาย"
        '
        'SearchControl1
        '
        Me.SearchControl1.Location = New System.Drawing.Point(328, 41)
        Me.SearchControl1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.SearchControl1.Name = "SearchControl1"
        Me.SearchControl1.Properties.Appearance.BackColor = System.Drawing.SystemColors.Info
        Me.SearchControl1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchControl1.Properties.Appearance.Options.UseBackColor = True
        Me.SearchControl1.Properties.Appearance.Options.UseFont = True
        Me.SearchControl1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Repository.ClearButton(), New DevExpress.XtraEditors.Repository.SearchButton()})
        Me.SearchControl1.Size = New System.Drawing.Size(509, 24)
        Me.SearchControl1.TabIndex = 318
        '
        'Btn_Print
        '
        Me.Btn_Print.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Print.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Print.Appearance.Options.UseFont = True
        Me.Btn_Print.Appearance.Options.UseForeColor = True
        Me.Btn_Print.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Print.ImageOptions.Image = Global.ElvoVio._0._0.My.Resources.Resources.print_32x32
        Me.Btn_Print.Location = New System.Drawing.Point(968, 38)
        Me.Btn_Print.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.Btn_Print.Name = "Btn_Print"
        Me.Btn_Print.Size = New System.Drawing.Size(115, 29)
        Me.Btn_Print.TabIndex = 317
        Me.Btn_Print.Text = "พิมข้อมูล"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(516, 13)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(82, 16)
        Me.LabelControl5.TabIndex = 316
        Me.LabelControl5.Text = "หมวดหมู่/ฝ่าย :"
        '
        'Combo_group_Name
        '
        Me.Combo_group_Name.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_group_Name.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_group_Name.BackColor = System.Drawing.Color.White
        Me.Combo_group_Name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_group_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_group_Name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_group_Name.FormattingEnabled = True
        Me.Combo_group_Name.Location = New System.Drawing.Point(617, 8)
        Me.Combo_group_Name.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.Combo_group_Name.Name = "Combo_group_Name"
        Me.Combo_group_Name.Size = New System.Drawing.Size(219, 26)
        Me.Combo_group_Name.TabIndex = 315
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(273, 46)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(39, 16)
        Me.LabelControl4.TabIndex = 303
        Me.LabelControl4.Text = "ค้นหา :"
        '
        'Btn_Search
        '
        Me.Btn_Search.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Search.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Search.Appearance.Options.UseFont = True
        Me.Btn_Search.Appearance.Options.UseForeColor = True
        Me.Btn_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Search.ImageOptions.Image = Global.ElvoVio._0._0.My.Resources.Resources.refresh_16x16
        Me.Btn_Search.Location = New System.Drawing.Point(862, 40)
        Me.Btn_Search.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(92, 26)
        Me.Btn_Search.TabIndex = 302
        Me.Btn_Search.Text = "ค้นหา"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(273, 15)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(37, 16)
        Me.LabelControl3.TabIndex = 301
        Me.LabelControl3.Text = "ถึงวันที่"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(9, 11)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl2.TabIndex = 300
        Me.LabelControl2.Text = "จากวันที่เริ่ม :"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(328, 11)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(0, 2, 0, 2)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(170, 23)
        Me.DateTimePicker2.TabIndex = 299
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(89, 10)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(0, 2, 0, 2)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(170, 23)
        Me.DateTimePicker1.TabIndex = 298
        '
        'ComboBox_status
        '
        Me.ComboBox_status.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox_status.Location = New System.Drawing.Point(254, 9)
        Me.ComboBox_status.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.ComboBox_status.Name = "ComboBox_status"
        Me.ComboBox_status.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_status.Properties.Appearance.Options.UseFont = True
        Me.ComboBox_status.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_status.Properties.AppearanceDropDown.Options.UseFont = True
        Me.ComboBox_status.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBox_status.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBox_status.Size = New System.Drawing.Size(198, 22)
        Me.ComboBox_status.TabIndex = 314
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(191, 12)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(45, 16)
        Me.LabelControl6.TabIndex = 313
        Me.LabelControl6.Text = "สถานะ :"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_ad_task_new, Me.btn_edit_task, Me.btn_delete_task, Me.btn_post_message})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(237, 92)
        '
        'btn_ad_task_new
        '
        Me.btn_ad_task_new.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ad_task_new.ForeColor = System.Drawing.Color.Blue
        Me.btn_ad_task_new.Image = Global.ElvoVio._0._0.My.Resources.Resources.salesperiodlifetime_16x16
        Me.btn_ad_task_new.Name = "btn_ad_task_new"
        Me.btn_ad_task_new.Size = New System.Drawing.Size(236, 22)
        Me.btn_ad_task_new.Text = "1. + เพิ่มการดำเนินการ"
        '
        'btn_edit_task
        '
        Me.btn_edit_task.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_edit_task.ForeColor = System.Drawing.Color.Red
        Me.btn_edit_task.Image = Global.ElvoVio._0._0.My.Resources.Resources.replace_16x16
        Me.btn_edit_task.Name = "btn_edit_task"
        Me.btn_edit_task.Size = New System.Drawing.Size(236, 22)
        Me.btn_edit_task.Text = "2. เปลี่ยนสถานะดำเนินการ"
        '
        'btn_delete_task
        '
        Me.btn_delete_task.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_delete_task.ForeColor = System.Drawing.Color.Red
        Me.btn_delete_task.Image = Global.ElvoVio._0._0.My.Resources.Resources.unfreezepanes_16x16
        Me.btn_delete_task.Name = "btn_delete_task"
        Me.btn_delete_task.Size = New System.Drawing.Size(236, 22)
        Me.btn_delete_task.Text = "3. ลบการดำเนินการ"
        '
        'btn_post_message
        '
        Me.btn_post_message.Name = "btn_post_message"
        Me.btn_post_message.Size = New System.Drawing.Size(236, 22)
        Me.btn_post_message.Text = "test1_message"
        Me.btn_post_message.Visible = False
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.DataGridView1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(0, 414)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1260, 256)
        Me.PanelControl3.TabIndex = 2
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SplitterControl1.Location = New System.Drawing.Point(0, 370)
        Me.SplitterControl1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(1260, 6)
        Me.SplitterControl1.TabIndex = 3
        Me.SplitterControl1.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Btn_ad_task)
        Me.Panel3.Controls.Add(Me.LabelControl7)
        Me.Panel3.Controls.Add(Me.ComboBox_status)
        Me.Panel3.Controls.Add(Me.LabelControl6)
        Me.Panel3.Controls.Add(Me.SearchControl2)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 376)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1260, 38)
        Me.Panel3.TabIndex = 4
        '
        'Btn_ad_task
        '
        Me.Btn_ad_task.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_ad_task.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_ad_task.Appearance.Options.UseFont = True
        Me.Btn_ad_task.Appearance.Options.UseForeColor = True
        Me.Btn_ad_task.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_ad_task.ImageOptions.Image = Global.ElvoVio._0._0.My.Resources.Resources.salesperiodlifetime_16x16
        Me.Btn_ad_task.Location = New System.Drawing.Point(6, 7)
        Me.Btn_ad_task.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.Btn_ad_task.Name = "Btn_ad_task"
        Me.Btn_ad_task.Size = New System.Drawing.Size(160, 26)
        Me.Btn_ad_task.TabIndex = 304
        Me.Btn_ad_task.Text = "+ เพิ่มการดำเนินการ KPI"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(491, 13)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(104, 16)
        Me.LabelControl7.TabIndex = 246
        Me.LabelControl7.Text = "ค้นหาการดำเนินงาน"
        '
        'SearchControl2
        '
        Me.SearchControl2.Location = New System.Drawing.Point(629, 8)
        Me.SearchControl2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.SearchControl2.Name = "SearchControl2"
        Me.SearchControl2.Properties.Appearance.BackColor = System.Drawing.SystemColors.Info
        Me.SearchControl2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchControl2.Properties.Appearance.Options.UseBackColor = True
        Me.SearchControl2.Properties.Appearance.Options.UseFont = True
        Me.SearchControl2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Repository.ClearButton(), New DevExpress.XtraEditors.Repository.SearchButton()})
        Me.SearchControl2.Size = New System.Drawing.Size(222, 24)
        Me.SearchControl2.TabIndex = 245
        '
        'ContextMenuStrip1_target
        '
        Me.ContextMenuStrip1_target.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_adNew, Me.Btn_Edit_target, Me.Btn_Delete_target})
        Me.ContextMenuStrip1_target.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1_target.Size = New System.Drawing.Size(242, 118)
        '
        'btn_adNew
        '
        Me.btn_adNew.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_adNew.ForeColor = System.Drawing.Color.Blue
        Me.btn_adNew.Image = Global.ElvoVio._0._0.My.Resources.Resources.switchtimescalesto_32x322
        Me.btn_adNew.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_adNew.Name = "btn_adNew"
        Me.btn_adNew.Size = New System.Drawing.Size(241, 38)
        Me.btn_adNew.Text = "1. +เพิ่มหัวข้อเป้าหมาย"
        '
        'Btn_Edit_target
        '
        Me.Btn_Edit_target.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Edit_target.ForeColor = System.Drawing.Color.Red
        Me.Btn_Edit_target.Image = Global.ElvoVio._0._0.My.Resources.Resources.edit_16x16
        Me.Btn_Edit_target.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Edit_target.Name = "Btn_Edit_target"
        Me.Btn_Edit_target.Size = New System.Drawing.Size(241, 38)
        Me.Btn_Edit_target.Text = "2. เปลี่ยนสถานะแผนงาน"
        '
        'Btn_Delete_target
        '
        Me.Btn_Delete_target.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Delete_target.ForeColor = System.Drawing.Color.Red
        Me.Btn_Delete_target.Image = Global.ElvoVio._0._0.My.Resources.Resources.clear_16x161
        Me.Btn_Delete_target.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Delete_target.Name = "Btn_Delete_target"
        Me.Btn_Delete_target.Size = New System.Drawing.Size(241, 38)
        Me.Btn_Delete_target.Text = "3. ลบหัวข้อแผนงาน"
        '
        'ContextMenuStrip3_prit
        '
        Me.ContextMenuStrip3_prit.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_print_target_name, Me.btn_print_task})
        Me.ContextMenuStrip3_prit.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip3_prit.Size = New System.Drawing.Size(235, 80)
        '
        'btn_print_target_name
        '
        Me.btn_print_target_name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_print_target_name.ForeColor = System.Drawing.Color.Blue
        Me.btn_print_target_name.Image = Global.ElvoVio._0._0.My.Resources.Resources.print_32x32
        Me.btn_print_target_name.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_print_target_name.Name = "btn_print_target_name"
        Me.btn_print_target_name.Size = New System.Drawing.Size(234, 38)
        Me.btn_print_target_name.Text = "1. หัวข้อเป้าหมาย OKR"
        '
        'btn_print_task
        '
        Me.btn_print_task.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_print_task.ForeColor = System.Drawing.Color.Blue
        Me.btn_print_task.Image = Global.ElvoVio._0._0.My.Resources.Resources.print_32x32
        Me.btn_print_task.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_print_task.Name = "btn_print_task"
        Me.btn_print_task.Size = New System.Drawing.Size(234, 38)
        Me.btn_print_task.Text = "2. การดำเนินการ KPI"
        '
        'frm_target_week_Check
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1260, 670)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.SplitterControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.Name = "frm_target_week_Check"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "วางแผนดำเนินการ"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.SearchControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBox_status.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.SearchControl2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1_target.ResumeLayout(False)
        Me.ContextMenuStrip3_prit.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_group_Name As ComboBox
    Friend WithEvents ComboBox_status As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_Search As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents Btn_Print As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ContextMenuStrip2 As ContextMenuStrip
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Btn_ad_task As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SearchControl2 As DevExpress.XtraEditors.SearchControl
    Friend WithEvents SearchControl1 As DevExpress.XtraEditors.SearchControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btn_ad_target_name As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ContextMenuStrip1_target As ContextMenuStrip
    Friend WithEvents Btn_Edit_target As ToolStripMenuItem
    Friend WithEvents Btn_Delete_target As ToolStripMenuItem
    Friend WithEvents btn_edit_task As ToolStripMenuItem
    Friend WithEvents btn_delete_task As ToolStripMenuItem
    Friend WithEvents btn_ad_task_new As ToolStripMenuItem
    Friend WithEvents btn_post_message As ToolStripMenuItem
    Friend WithEvents ContextMenuStrip3_prit As ContextMenuStrip
    Friend WithEvents btn_print_target_name As ToolStripMenuItem
    Friend WithEvents btn_print_task As ToolStripMenuItem
    Friend WithEvents btn_adNew As ToolStripMenuItem
End Class
