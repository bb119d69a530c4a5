<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPipeInvoice_createNumber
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.GroupBoxSetting = New System.Windows.Forms.GroupBox()
        Me.btn_save_legacy = New System.Windows.Forms.Button()
        Me.Numeric_legacy_last = New System.Windows.Forms.NumericUpDown()
        Me.lbl_legacy = New System.Windows.Forms.Label()
        Me.lbl_period_value = New System.Windows.Forms.Label()
        Me.lbl_period = New System.Windows.Forms.Label()
        Me.lbl_setting_note = New System.Windows.Forms.Label()
        Me.PanelFilter = New System.Windows.Forms.Panel()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.btn_show_to = New System.Windows.Forms.Button()
        Me.Numeric_show_to = New System.Windows.Forms.NumericUpDown()
        Me.lbl_show_to = New System.Windows.Forms.Label()
        Me.txt_search = New System.Windows.Forms.TextBox()
        Me.lbl_search = New System.Windows.Forms.Label()
        Me.Combo_status = New System.Windows.Forms.ComboBox()
        Me.lbl_status = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ColumnIVNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnNumberStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnIVDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnCustomer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnIVStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PanelBottom = New System.Windows.Forms.Panel()
        Me.lbl_alert = New System.Windows.Forms.Label()
        Me.btn_cancel = New System.Windows.Forms.Button()
        Me.btn_confirm = New System.Windows.Forms.Button()
        Me.GroupBoxSetting.SuspendLayout()
        CType(Me.Numeric_legacy_last, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelFilter.SuspendLayout()
        CType(Me.Numeric_show_to, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelBottom.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Lbl_Title.ForeColor = System.Drawing.Color.White
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Padding = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.Lbl_Title.Size = New System.Drawing.Size(838, 26)
        Me.Lbl_Title.TabIndex = 0
        Me.Lbl_Title.Text = "เลือกเลขที่ใบแจ้งหนี้ (IV)"
        Me.Lbl_Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBoxSetting
        '
        Me.GroupBoxSetting.Controls.Add(Me.btn_save_legacy)
        Me.GroupBoxSetting.Controls.Add(Me.Numeric_legacy_last)
        Me.GroupBoxSetting.Controls.Add(Me.lbl_legacy)
        Me.GroupBoxSetting.Controls.Add(Me.lbl_period_value)
        Me.GroupBoxSetting.Controls.Add(Me.lbl_period)
        Me.GroupBoxSetting.Controls.Add(Me.lbl_setting_note)
        Me.GroupBoxSetting.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBoxSetting.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSetting.Location = New System.Drawing.Point(0, 26)
        Me.GroupBoxSetting.Name = "GroupBoxSetting"
        Me.GroupBoxSetting.Size = New System.Drawing.Size(838, 92)
        Me.GroupBoxSetting.TabIndex = 1
        Me.GroupBoxSetting.TabStop = False
        Me.GroupBoxSetting.Text = "ตั้งค่าเลขเริ่มต้น"
        '
        'btn_save_legacy
        '
        Me.btn_save_legacy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_save_legacy.Location = New System.Drawing.Point(696, 22)
        Me.btn_save_legacy.Name = "btn_save_legacy"
        Me.btn_save_legacy.Size = New System.Drawing.Size(130, 28)
        Me.btn_save_legacy.TabIndex = 4
        Me.btn_save_legacy.Text = "บันทึกเลขเดิมล่าสุด"
        Me.btn_save_legacy.UseVisualStyleBackColor = True
        '
        'Numeric_legacy_last
        '
        Me.Numeric_legacy_last.BackColor = System.Drawing.SystemColors.Info
        Me.Numeric_legacy_last.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Numeric_legacy_last.Location = New System.Drawing.Point(538, 23)
        Me.Numeric_legacy_last.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.Numeric_legacy_last.Name = "Numeric_legacy_last"
        Me.Numeric_legacy_last.Size = New System.Drawing.Size(150, 26)
        Me.Numeric_legacy_last.TabIndex = 3
        Me.Numeric_legacy_last.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Numeric_legacy_last.ThousandsSeparator = False
        '
        'lbl_legacy
        '
        Me.lbl_legacy.AutoSize = True
        Me.lbl_legacy.Location = New System.Drawing.Point(366, 28)
        Me.lbl_legacy.Name = "lbl_legacy"
        Me.lbl_legacy.Size = New System.Drawing.Size(166, 16)
        Me.lbl_legacy.TabIndex = 2
        Me.lbl_legacy.Text = "เลขลำดับล่าสุดจากระบบเดิม :"
        '
        'lbl_period_value
        '
        Me.lbl_period_value.AutoSize = True
        Me.lbl_period_value.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lbl_period_value.ForeColor = System.Drawing.Color.Blue
        Me.lbl_period_value.Location = New System.Drawing.Point(111, 27)
        Me.lbl_period_value.Name = "lbl_period_value"
        Me.lbl_period_value.Size = New System.Drawing.Size(28, 18)
        Me.lbl_period_value.TabIndex = 1
        Me.lbl_period_value.Text = "69"
        '
        'lbl_period
        '
        Me.lbl_period.AutoSize = True
        Me.lbl_period.Location = New System.Drawing.Point(17, 29)
        Me.lbl_period.Name = "lbl_period"
        Me.lbl_period.Size = New System.Drawing.Size(85, 16)
        Me.lbl_period.TabIndex = 0
        Me.lbl_period.Text = "ปีเลขเอกสาร :"
        '
        'lbl_setting_note
        '
        Me.lbl_setting_note.AutoSize = True
        Me.lbl_setting_note.ForeColor = System.Drawing.Color.DimGray
        Me.lbl_setting_note.Location = New System.Drawing.Point(17, 61)
        Me.lbl_setting_note.Name = "lbl_setting_note"
        Me.lbl_setting_note.Size = New System.Drawing.Size(569, 16)
        Me.lbl_setting_note.TabIndex = 5
        Me.lbl_setting_note.Text = "หากยังไม่ทราบเลขล่าสุดของระบบเดิม ให้คงค่า 0 ไว้ก่อน เมื่อทราบแล้วจึงบันทึก ระบบ" & _
    "จะเริ่มเลขถัดจากค่านี้"
        '
        'PanelFilter
        '
        Me.PanelFilter.Controls.Add(Me.LabelControl3)
        Me.PanelFilter.Controls.Add(Me.LabelControl2)
        Me.PanelFilter.Controls.Add(Me.DateTimePicker2)
        Me.PanelFilter.Controls.Add(Me.DateTimePicker1)
        Me.PanelFilter.Controls.Add(Me.btn_show_to)
        Me.PanelFilter.Controls.Add(Me.Numeric_show_to)
        Me.PanelFilter.Controls.Add(Me.lbl_show_to)
        Me.PanelFilter.Controls.Add(Me.txt_search)
        Me.PanelFilter.Controls.Add(Me.lbl_search)
        Me.PanelFilter.Controls.Add(Me.Combo_status)
        Me.PanelFilter.Controls.Add(Me.lbl_status)
        Me.PanelFilter.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelFilter.Location = New System.Drawing.Point(0, 118)
        Me.PanelFilter.Name = "PanelFilter"
        Me.PanelFilter.Size = New System.Drawing.Size(838, 69)
        Me.PanelFilter.TabIndex = 2
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(273, 12)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(37, 16)
        Me.LabelControl3.TabIndex = 280
        Me.LabelControl3.Text = "ถึงวันที่"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(4, 12)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(53, 16)
        Me.LabelControl2.TabIndex = 279
        Me.LabelControl2.Text = "จากวันที่ :"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(326, 5)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(179, 23)
        Me.DateTimePicker2.TabIndex = 278
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(63, 6)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(184, 23)
        Me.DateTimePicker1.TabIndex = 277
        '
        'btn_show_to
        '
        Me.btn_show_to.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_show_to.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_show_to.ForeColor = System.Drawing.Color.Blue
        Me.btn_show_to.Location = New System.Drawing.Point(747, 35)
        Me.btn_show_to.Name = "btn_show_to"
        Me.btn_show_to.Size = New System.Drawing.Size(84, 27)
        Me.btn_show_to.TabIndex = 6
        Me.btn_show_to.Text = "แสดงเลข"
        Me.btn_show_to.UseVisualStyleBackColor = True
        '
        'Numeric_show_to
        '
        Me.Numeric_show_to.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Numeric_show_to.Location = New System.Drawing.Point(625, 37)
        Me.Numeric_show_to.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.Numeric_show_to.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numeric_show_to.Name = "Numeric_show_to"
        Me.Numeric_show_to.Size = New System.Drawing.Size(107, 26)
        Me.Numeric_show_to.TabIndex = 5
        Me.Numeric_show_to.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Numeric_show_to.ThousandsSeparator = True
        Me.Numeric_show_to.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lbl_show_to
        '
        Me.lbl_show_to.AutoSize = True
        Me.lbl_show_to.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_show_to.Location = New System.Drawing.Point(528, 41)
        Me.lbl_show_to.Name = "lbl_show_to"
        Me.lbl_show_to.Size = New System.Drawing.Size(91, 16)
        Me.lbl_show_to.TabIndex = 4
        Me.lbl_show_to.Text = "แสดงถึงลำดับ :"
        '
        'txt_search
        '
        Me.txt_search.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_search.Location = New System.Drawing.Point(326, 36)
        Me.txt_search.Name = "txt_search"
        Me.txt_search.Size = New System.Drawing.Size(179, 26)
        Me.txt_search.TabIndex = 3
        Me.txt_search.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_search
        '
        Me.lbl_search.AutoSize = True
        Me.lbl_search.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_search.Location = New System.Drawing.Point(253, 41)
        Me.lbl_search.Name = "lbl_search"
        Me.lbl_search.Size = New System.Drawing.Size(67, 16)
        Me.lbl_search.TabIndex = 2
        Me.lbl_search.Text = "ค้นหาเลข :"
        '
        'Combo_status
        '
        Me.Combo_status.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_status.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_status.FormattingEnabled = True
        Me.Combo_status.Location = New System.Drawing.Point(63, 36)
        Me.Combo_status.Name = "Combo_status"
        Me.Combo_status.Size = New System.Drawing.Size(184, 26)
        Me.Combo_status.TabIndex = 1
        '
        'lbl_status
        '
        Me.lbl_status.AutoSize = True
        Me.lbl_status.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_status.Location = New System.Drawing.Point(4, 41)
        Me.lbl_status.Name = "lbl_status"
        Me.lbl_status.Size = New System.Drawing.Size(53, 16)
        Me.lbl_status.TabIndex = 0
        Me.lbl_status.Text = "สถานะ :"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeight = 30
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnIVNumber, Me.ColumnNumberStatus, Me.ColumnIVDate, Me.ColumnCustomer, Me.ColumnIVStatus})
        Me.DataGridView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 187)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.Height = 28
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(838, 361)
        Me.DataGridView1.TabIndex = 3
        '
        'ColumnIVNumber
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Blue
        Me.ColumnIVNumber.DefaultCellStyle = DataGridViewCellStyle2
        Me.ColumnIVNumber.FillWeight = 85.0!
        Me.ColumnIVNumber.HeaderText = "เลขที่ IV"
        Me.ColumnIVNumber.Name = "ColumnIVNumber"
        Me.ColumnIVNumber.ReadOnly = True
        '
        'ColumnNumberStatus
        '
        Me.ColumnNumberStatus.FillWeight = 65.0!
        Me.ColumnNumberStatus.HeaderText = "สถานะเลข"
        Me.ColumnNumberStatus.Name = "ColumnNumberStatus"
        Me.ColumnNumberStatus.ReadOnly = True
        '
        'ColumnIVDate
        '
        Me.ColumnIVDate.FillWeight = 75.0!
        Me.ColumnIVDate.HeaderText = "วันที่บันทึก"
        Me.ColumnIVDate.Name = "ColumnIVDate"
        Me.ColumnIVDate.ReadOnly = True
        '
        'ColumnCustomer
        '
        Me.ColumnCustomer.FillWeight = 150.0!
        Me.ColumnCustomer.HeaderText = "ลูกค้า"
        Me.ColumnCustomer.Name = "ColumnCustomer"
        Me.ColumnCustomer.ReadOnly = True
        '
        'ColumnIVStatus
        '
        Me.ColumnIVStatus.FillWeight = 75.0!
        Me.ColumnIVStatus.HeaderText = "สถานะ IV"
        Me.ColumnIVStatus.Name = "ColumnIVStatus"
        Me.ColumnIVStatus.ReadOnly = True
        '
        'PanelBottom
        '
        Me.PanelBottom.Controls.Add(Me.lbl_alert)
        Me.PanelBottom.Controls.Add(Me.btn_cancel)
        Me.PanelBottom.Controls.Add(Me.btn_confirm)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Location = New System.Drawing.Point(0, 548)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(838, 52)
        Me.PanelBottom.TabIndex = 4
        '
        'lbl_alert
        '
        Me.lbl_alert.AutoSize = True
        Me.lbl_alert.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_alert.ForeColor = System.Drawing.Color.DimGray
        Me.lbl_alert.Location = New System.Drawing.Point(17, 15)
        Me.lbl_alert.Name = "lbl_alert"
        Me.lbl_alert.Size = New System.Drawing.Size(319, 16)
        Me.lbl_alert.TabIndex = 0
        Me.lbl_alert.Text = "เลือกได้เฉพาะเลขว่าง เลขที่ใช้แล้วจะไม่สามารถเลือกซ้ำได้"
        '
        'btn_cancel
        '
        Me.btn_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_cancel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cancel.Location = New System.Drawing.Point(606, 6)
        Me.btn_cancel.Name = "btn_cancel"
        Me.btn_cancel.Size = New System.Drawing.Size(106, 32)
        Me.btn_cancel.TabIndex = 2
        Me.btn_cancel.Text = "ยกเลิก"
        Me.btn_cancel.UseVisualStyleBackColor = True
        '
        'btn_confirm
        '
        Me.btn_confirm.BackColor = System.Drawing.Color.PaleGreen
        Me.btn_confirm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_confirm.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_confirm.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn_confirm.Location = New System.Drawing.Point(718, 6)
        Me.btn_confirm.Name = "btn_confirm"
        Me.btn_confirm.Size = New System.Drawing.Size(113, 32)
        Me.btn_confirm.TabIndex = 1
        Me.btn_confirm.Text = "ใช้เลขที่เลือก"
        Me.btn_confirm.UseVisualStyleBackColor = False
        '
        'frmPipeInvoice_createNumber
        '
        Me.AcceptButton = Me.btn_confirm
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btn_cancel
        Me.ClientSize = New System.Drawing.Size(838, 600)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.PanelBottom)
        Me.Controls.Add(Me.PanelFilter)
        Me.Controls.Add(Me.GroupBoxSetting)
        Me.Controls.Add(Me.Lbl_Title)
        Me.MinimumSize = New System.Drawing.Size(780, 520)
        Me.Name = "frmPipeInvoice_createNumber"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "เลือกเลขที่ใบแจ้งหนี้"
        Me.GroupBoxSetting.ResumeLayout(False)
        Me.GroupBoxSetting.PerformLayout()
        CType(Me.Numeric_legacy_last, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelFilter.ResumeLayout(False)
        Me.PanelFilter.PerformLayout()
        CType(Me.Numeric_show_to, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelBottom.ResumeLayout(False)
        Me.PanelBottom.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents GroupBoxSetting As GroupBox
    Friend WithEvents btn_save_legacy As Button
    Friend WithEvents Numeric_legacy_last As NumericUpDown
    Friend WithEvents lbl_legacy As Label
    Friend WithEvents lbl_period_value As Label
    Friend WithEvents lbl_period As Label
    Friend WithEvents lbl_setting_note As Label
    Friend WithEvents PanelFilter As Panel
    Friend WithEvents btn_show_to As Button
    Friend WithEvents Numeric_show_to As NumericUpDown
    Friend WithEvents lbl_show_to As Label
    Friend WithEvents txt_search As TextBox
    Friend WithEvents lbl_search As Label
    Friend WithEvents Combo_status As ComboBox
    Friend WithEvents lbl_status As Label
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents ColumnIVNumber As DataGridViewTextBoxColumn
    Friend WithEvents ColumnNumberStatus As DataGridViewTextBoxColumn
    Friend WithEvents ColumnIVDate As DataGridViewTextBoxColumn
    Friend WithEvents ColumnCustomer As DataGridViewTextBoxColumn
    Friend WithEvents ColumnIVStatus As DataGridViewTextBoxColumn
    Friend WithEvents PanelBottom As Panel
    Friend WithEvents lbl_alert As Label
    Friend WithEvents btn_cancel As Button
    Friend WithEvents btn_confirm As Button
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents DateTimePicker1 As DateTimePicker
End Class
