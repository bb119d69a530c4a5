<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_plan_home_gantt_chart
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
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.ComboStatus_task = New System.Windows.Forms.ComboBox()
        Me.Btn_ad_task = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.SearchControl2 = New DevExpress.XtraEditors.SearchControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Btn_Print = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.ComboStatus_home = New System.Windows.Forms.ComboBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.ComboProjectName = New System.Windows.Forms.ComboBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SearchControl1 = New DevExpress.XtraEditors.SearchControl()
        Me.ContextMenuStrip2_task = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_edit_task = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_delete_task = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1_home = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Edit_home = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Delete_home = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.SearchControl2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.SearchControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2_task.SuspendLayout()
        Me.ContextMenuStrip1_home.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.ActiveBorder
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(2, 38)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridView1.RowHeadersWidth = 23
        Me.DataGridView1.Size = New System.Drawing.Size(1328, 230)
        Me.DataGridView1.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.LabelControl5)
        Me.Panel3.Controls.Add(Me.ComboStatus_task)
        Me.Panel3.Controls.Add(Me.Btn_ad_task)
        Me.Panel3.Controls.Add(Me.LabelControl2)
        Me.Panel3.Controls.Add(Me.SearchControl2)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(2, 2)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1328, 36)
        Me.Panel3.TabIndex = 0
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(197, 8)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(36, 16)
        Me.LabelControl5.TabIndex = 341
        Me.LabelControl5.Text = "สถานะ"
        '
        'ComboStatus_task
        '
        Me.ComboStatus_task.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboStatus_task.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboStatus_task.BackColor = System.Drawing.Color.White
        Me.ComboStatus_task.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboStatus_task.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboStatus_task.ForeColor = System.Drawing.Color.Black
        Me.ComboStatus_task.FormattingEnabled = True
        Me.ComboStatus_task.Location = New System.Drawing.Point(254, 5)
        Me.ComboStatus_task.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.ComboStatus_task.Name = "ComboStatus_task"
        Me.ComboStatus_task.Size = New System.Drawing.Size(129, 24)
        Me.ComboStatus_task.TabIndex = 340
        '
        'Btn_ad_task
        '
        Me.Btn_ad_task.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_ad_task.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_ad_task.Appearance.Options.UseFont = True
        Me.Btn_ad_task.Appearance.Options.UseForeColor = True
        Me.Btn_ad_task.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_ad_task.ImageOptions.Image = My.Resources.Resources.salesperiodlifetime_16x16
        Me.Btn_ad_task.Location = New System.Drawing.Point(6, 4)
        Me.Btn_ad_task.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.Btn_ad_task.Name = "Btn_ad_task"
        Me.Btn_ad_task.Size = New System.Drawing.Size(160, 26)
        Me.Btn_ad_task.TabIndex = 304
        Me.Btn_ad_task.Text = "เพิ่มการดำเนินการ"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(416, 9)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(104, 16)
        Me.LabelControl2.TabIndex = 246
        Me.LabelControl2.Text = "ค้นหาการดำเนินงาน"
        '
        'SearchControl2
        '
        Me.SearchControl2.Location = New System.Drawing.Point(553, 6)
        Me.SearchControl2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.SearchControl2.Name = "SearchControl2"
        Me.SearchControl2.Properties.Appearance.BackColor = System.Drawing.SystemColors.Info
        Me.SearchControl2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchControl2.Properties.Appearance.Options.UseBackColor = True
        Me.SearchControl2.Properties.Appearance.Options.UseFont = True
        Me.SearchControl2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Repository.ClearButton(), New DevExpress.XtraEditors.Repository.SearchButton()})
        Me.SearchControl2.Size = New System.Drawing.Size(222, 24)
        Me.SearchControl2.TabIndex = 245
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.GridControl1.Location = New System.Drawing.Point(2, 2)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1328, 357)
        Me.GridControl1.TabIndex = 247
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Btn_Print)
        Me.Panel1.Controls.Add(Me.LabelControl4)
        Me.Panel1.Controls.Add(Me.ComboStatus_home)
        Me.Panel1.Controls.Add(Me.LabelControl3)
        Me.Panel1.Controls.Add(Me.ComboProjectName)
        Me.Panel1.Controls.Add(Me.LabelControl1)
        Me.Panel1.Controls.Add(Me.SearchControl1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1332, 33)
        Me.Panel1.TabIndex = 246
        '
        'Btn_Print
        '
        Me.Btn_Print.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Print.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Print.Appearance.Options.UseFont = True
        Me.Btn_Print.Appearance.Options.UseForeColor = True
        Me.Btn_Print.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Print.ImageOptions.Image = My.Resources.Resources.print_32x32
        Me.Btn_Print.Location = New System.Drawing.Point(905, 3)
        Me.Btn_Print.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Btn_Print.Name = "Btn_Print"
        Me.Btn_Print.Size = New System.Drawing.Size(101, 28)
        Me.Btn_Print.TabIndex = 341
        Me.Btn_Print.Text = "พิมข้อมูล"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(383, 9)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(36, 16)
        Me.LabelControl4.TabIndex = 339
        Me.LabelControl4.Text = "สถานะ"
        '
        'ComboStatus_home
        '
        Me.ComboStatus_home.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboStatus_home.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboStatus_home.BackColor = System.Drawing.Color.White
        Me.ComboStatus_home.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboStatus_home.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboStatus_home.ForeColor = System.Drawing.Color.Black
        Me.ComboStatus_home.FormattingEnabled = True
        Me.ComboStatus_home.Location = New System.Drawing.Point(434, 5)
        Me.ComboStatus_home.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.ComboStatus_home.Name = "ComboStatus_home"
        Me.ComboStatus_home.Size = New System.Drawing.Size(129, 24)
        Me.ComboStatus_home.TabIndex = 338
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(19, 9)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(62, 16)
        Me.LabelControl3.TabIndex = 337
        Me.LabelControl3.Text = "ชื่อโครงการ"
        '
        'ComboProjectName
        '
        Me.ComboProjectName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboProjectName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboProjectName.BackColor = System.Drawing.Color.White
        Me.ComboProjectName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboProjectName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboProjectName.ForeColor = System.Drawing.Color.Black
        Me.ComboProjectName.FormattingEnabled = True
        Me.ComboProjectName.Location = New System.Drawing.Point(89, 5)
        Me.ComboProjectName.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.ComboProjectName.Name = "ComboProjectName"
        Me.ComboProjectName.Size = New System.Drawing.Size(279, 24)
        Me.ComboProjectName.TabIndex = 336
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(597, 10)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(52, 16)
        Me.LabelControl1.TabIndex = 244
        Me.LabelControl1.Text = "ค้นหาบ้าน"
        '
        'SearchControl1
        '
        Me.SearchControl1.Location = New System.Drawing.Point(662, 5)
        Me.SearchControl1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.SearchControl1.Name = "SearchControl1"
        Me.SearchControl1.Properties.Appearance.BackColor = System.Drawing.SystemColors.Info
        Me.SearchControl1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchControl1.Properties.Appearance.Options.UseBackColor = True
        Me.SearchControl1.Properties.Appearance.Options.UseFont = True
        Me.SearchControl1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Repository.ClearButton(), New DevExpress.XtraEditors.Repository.SearchButton()})
        Me.SearchControl1.Size = New System.Drawing.Size(222, 24)
        Me.SearchControl1.TabIndex = 243
        '
        'ContextMenuStrip2_task
        '
        Me.ContextMenuStrip2_task.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_edit_task, Me.btn_delete_task})
        Me.ContextMenuStrip2_task.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2_task.Size = New System.Drawing.Size(231, 48)
        '
        'btn_edit_task
        '
        Me.btn_edit_task.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_edit_task.ForeColor = System.Drawing.Color.Red
        Me.btn_edit_task.Image = My.Resources.Resources.edit_16x16
        Me.btn_edit_task.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_edit_task.Name = "btn_edit_task"
        Me.btn_edit_task.Size = New System.Drawing.Size(230, 22)
        Me.btn_edit_task.Text = "1. แก้ไขสถานะดำเนินการ"
        '
        'btn_delete_task
        '
        Me.btn_delete_task.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_delete_task.ForeColor = System.Drawing.Color.Red
        Me.btn_delete_task.Image = My.Resources.Resources.clear_16x161
        Me.btn_delete_task.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_delete_task.Name = "btn_delete_task"
        Me.btn_delete_task.Size = New System.Drawing.Size(230, 22)
        Me.btn_delete_task.Text = "2. ลบข้อมูล"
        '
        'ContextMenuStrip1_home
        '
        Me.ContextMenuStrip1_home.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Edit_home, Me.Btn_Delete_home})
        Me.ContextMenuStrip1_home.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1_home.Size = New System.Drawing.Size(165, 48)
        '
        'Btn_Edit_home
        '
        Me.Btn_Edit_home.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Edit_home.ForeColor = System.Drawing.Color.Red
        Me.Btn_Edit_home.Image = My.Resources.Resources.home_16x16
        Me.Btn_Edit_home.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Edit_home.Name = "Btn_Edit_home"
        Me.Btn_Edit_home.Size = New System.Drawing.Size(164, 22)
        Me.Btn_Edit_home.Text = "1. แก้ไขข้อมูล"
        '
        'Btn_Delete_home
        '
        Me.Btn_Delete_home.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Delete_home.ForeColor = System.Drawing.Color.Red
        Me.Btn_Delete_home.Image = My.Resources.Resources.clear_16x161
        Me.Btn_Delete_home.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Delete_home.Name = "Btn_Delete_home"
        Me.Btn_Delete_home.Size = New System.Drawing.Size(164, 22)
        Me.Btn_Delete_home.Text = "2. ลบข้อมูล"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GridControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 33)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1332, 361)
        Me.PanelControl1.TabIndex = 248
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.DataGridView1)
        Me.PanelControl2.Controls.Add(Me.Panel3)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 400)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1332, 270)
        Me.PanelControl2.TabIndex = 249
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SplitterControl1.Location = New System.Drawing.Point(0, 394)
        Me.SplitterControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(1332, 6)
        Me.SplitterControl1.TabIndex = 250
        Me.SplitterControl1.TabStop = False
        '
        'frm_plan_home_gantt_chart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1332, 670)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.SplitterControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Name = "frm_plan_home_gantt_chart"
        Me.Text = "แผนงานสร้างบ้าน"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.SearchControl2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.SearchControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2_task.ResumeLayout(False)
        Me.ContextMenuStrip1_home.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Panel3 As Panel
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboStatus_task As ComboBox
    Friend WithEvents Btn_ad_task As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SearchControl2 As DevExpress.XtraEditors.SearchControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Panel1 As Panel
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboStatus_home As ComboBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboProjectName As ComboBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SearchControl1 As DevExpress.XtraEditors.SearchControl
    Friend WithEvents ContextMenuStrip2_task As ContextMenuStrip
    Friend WithEvents btn_edit_task As ToolStripMenuItem
    Friend WithEvents btn_delete_task As ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1_home As ContextMenuStrip
    Friend WithEvents Btn_Edit_home As ToolStripMenuItem
    Friend WithEvents Btn_Delete_home As ToolStripMenuItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents Btn_Print As DevExpress.XtraEditors.CheckButton
End Class
