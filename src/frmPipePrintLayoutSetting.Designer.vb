<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPipePrintLayoutSetting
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
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btn_preview = New DevExpress.XtraEditors.CheckButton()
        Me.btn_save = New DevExpress.XtraEditors.CheckButton()
        Me.btn_load_default = New DevExpress.XtraEditors.CheckButton()
        Me.btn_reload = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.txt_report_name = New System.Windows.Forms.TextBox()
        Me.ColumnSortOrder = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnItemName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnX = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnWidth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnHeight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPageHeaderHeight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnReportHeaderHeight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnFontSize = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnActive = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ColumnRemark = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Lbl_Title.Size = New System.Drawing.Size(1126, 20)
        Me.Lbl_Title.TabIndex = 135
        Me.Lbl_Title.Text = "ตั้งค่าตำแหน่งการพิมพ์"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.txt_report_name)
        Me.PanelControl1.Controls.Add(Me.btn_preview)
        Me.PanelControl1.Controls.Add(Me.btn_save)
        Me.PanelControl1.Controls.Add(Me.btn_load_default)
        Me.PanelControl1.Controls.Add(Me.btn_reload)
        Me.PanelControl1.Controls.Add(Me.LabelControl12)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 20)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1126, 46)
        Me.PanelControl1.TabIndex = 136
        '
        'btn_preview
        '
        Me.btn_preview.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_preview.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_preview.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_preview.Appearance.Options.UseFont = True
        Me.btn_preview.Appearance.Options.UseForeColor = True
        Me.btn_preview.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_preview.ImageOptions.Image = My.Resources.Resources.print_32x32
        Me.btn_preview.Location = New System.Drawing.Point(984, 9)
        Me.btn_preview.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.btn_preview.Name = "btn_preview"
        Me.btn_preview.Size = New System.Drawing.Size(135, 30)
        Me.btn_preview.TabIndex = 315
        Me.btn_preview.Text = "แสดงตัวอย่าง"
        '
        'btn_save
        '
        Me.btn_save.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_save.Appearance.Options.UseFont = True
        Me.btn_save.Appearance.Options.UseForeColor = True
        Me.btn_save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_save.ImageOptions.Image = My.Resources.Resources.apply_16x16
        Me.btn_save.Location = New System.Drawing.Point(700, 14)
        Me.btn_save.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.btn_save.Name = "btn_save"
        Me.btn_save.Size = New System.Drawing.Size(104, 25)
        Me.btn_save.TabIndex = 314
        Me.btn_save.Text = "บันทึกค่า"
        '
        'btn_load_default
        '
        Me.btn_load_default.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_load_default.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_load_default.Appearance.Options.UseFont = True
        Me.btn_load_default.Appearance.Options.UseForeColor = True
        Me.btn_load_default.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_load_default.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Me.btn_load_default.Location = New System.Drawing.Point(494, 14)
        Me.btn_load_default.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.btn_load_default.Name = "btn_load_default"
        Me.btn_load_default.Size = New System.Drawing.Size(184, 25)
        Me.btn_load_default.TabIndex = 313
        Me.btn_load_default.Text = "โหลดค่าเริ่มต้นจาก Report"
        '
        'btn_reload
        '
        Me.btn_reload.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_reload.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_reload.Appearance.Options.UseFont = True
        Me.btn_reload.Appearance.Options.UseForeColor = True
        Me.btn_reload.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_reload.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Me.btn_reload.Location = New System.Drawing.Point(365, 14)
        Me.btn_reload.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.btn_reload.Name = "btn_reload"
        Me.btn_reload.Size = New System.Drawing.Size(104, 25)
        Me.btn_reload.TabIndex = 312
        Me.btn_reload.Text = "โหลด"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Location = New System.Drawing.Point(12, 16)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(49, 16)
        Me.LabelControl12.TabIndex = 310
        Me.LabelControl12.Text = "รายงาน :"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnSortOrder, Me.ColumnItemName, Me.ColumnX, Me.ColumnY, Me.ColumnWidth, Me.ColumnHeight, Me.ColumnPageHeaderHeight, Me.ColumnReportHeaderHeight, Me.ColumnFontSize, Me.ColumnActive, Me.ColumnRemark})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 66)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1126, 604)
        Me.DataGridView1.TabIndex = 137
        '
        'txt_report_name
        '
        Me.txt_report_name.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_report_name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_report_name.Location = New System.Drawing.Point(67, 11)
        Me.txt_report_name.Name = "txt_report_name"
        Me.txt_report_name.ReadOnly = True
        Me.txt_report_name.Size = New System.Drawing.Size(260, 26)
        Me.txt_report_name.TabIndex = 316
        '
        'ColumnSortOrder
        '
        Me.ColumnSortOrder.HeaderText = "ลำดับ"
        Me.ColumnSortOrder.Name = "ColumnSortOrder"
        Me.ColumnSortOrder.Width = 60
        '
        'ColumnItemName
        '
        Me.ColumnItemName.HeaderText = "ชื่อ Text"
        Me.ColumnItemName.Name = "ColumnItemName"
        Me.ColumnItemName.ReadOnly = True
        Me.ColumnItemName.Width = 220
        '
        'ColumnX
        '
        Me.ColumnX.HeaderText = "X ซ้าย-ขวา(mm)"
        Me.ColumnX.Name = "ColumnX"
        Me.ColumnX.Width = 120
        '
        'ColumnY
        '
        Me.ColumnY.HeaderText = "Y ขึ้น-ลง(mm)"
        Me.ColumnY.Name = "ColumnY"
        Me.ColumnY.Width = 120
        '
        'ColumnWidth
        '
        Me.ColumnWidth.HeaderText = "กว้าง(mm)"
        Me.ColumnWidth.Name = "ColumnWidth"
        '
        'ColumnHeight
        '
        Me.ColumnHeight.HeaderText = "สูง(mm)"
        Me.ColumnHeight.Name = "ColumnHeight"
        '
        'ColumnPageHeaderHeight
        '
        Me.ColumnPageHeaderHeight.HeaderText = "PageHeaderสูง(mm)"
        Me.ColumnPageHeaderHeight.Name = "ColumnPageHeaderHeight"
        Me.ColumnPageHeaderHeight.Width = 125
        '
        'ColumnReportHeaderHeight
        '
        Me.ColumnReportHeaderHeight.HeaderText = "ReportHeaderสูง(mm)"
        Me.ColumnReportHeaderHeight.Name = "ColumnReportHeaderHeight"
        Me.ColumnReportHeaderHeight.Width = 135
        '
        'ColumnFontSize
        '
        Me.ColumnFontSize.HeaderText = "ฟอนต์"
        Me.ColumnFontSize.Name = "ColumnFontSize"
        Me.ColumnFontSize.Width = 80
        '
        'ColumnActive
        '
        Me.ColumnActive.HeaderText = "พิมพ์ค่า"
        Me.ColumnActive.Name = "ColumnActive"
        Me.ColumnActive.Width = 55
        '
        'ColumnRemark
        '
        Me.ColumnRemark.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ColumnRemark.HeaderText = "อธิบาย"
        Me.ColumnRemark.Name = "ColumnRemark"
        '
        'frmPipePrintLayoutSetting
        '
        Me.ClientSize = New System.Drawing.Size(1126, 670)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frmPipePrintLayoutSetting"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ตั้งค่าตำแหน่งการพิมพ์"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btn_save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_load_default As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_reload As DevExpress.XtraEditors.CheckButton
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents btn_preview As DevExpress.XtraEditors.CheckButton
    Friend WithEvents txt_report_name As TextBox
    Friend WithEvents ColumnSortOrder As DataGridViewTextBoxColumn
    Friend WithEvents ColumnItemName As DataGridViewTextBoxColumn
    Friend WithEvents ColumnX As DataGridViewTextBoxColumn
    Friend WithEvents ColumnY As DataGridViewTextBoxColumn
    Friend WithEvents ColumnWidth As DataGridViewTextBoxColumn
    Friend WithEvents ColumnHeight As DataGridViewTextBoxColumn
    Friend WithEvents ColumnPageHeaderHeight As DataGridViewTextBoxColumn
    Friend WithEvents ColumnReportHeaderHeight As DataGridViewTextBoxColumn
    Friend WithEvents ColumnFontSize As DataGridViewTextBoxColumn
    Friend WithEvents ColumnActive As DataGridViewCheckBoxColumn
    Friend WithEvents ColumnRemark As DataGridViewTextBoxColumn
End Class
