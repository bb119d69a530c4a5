<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPipeProductTransform_create_update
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
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.Combo_process_group = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Group_pipe_production_input = New DevExpress.XtraEditors.GroupControl()
        Me.DataGridView1_pipe_production_input = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPipeTypeInput = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Group_pipe_production_output = New DevExpress.XtraEditors.GroupControl()
        Me.DataGridView2_pipe_production_output = New System.Windows.Forms.DataGridView()
        Me.DataGridViewButtonColumn1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumnPipeTypeOutput = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupBox_ContextMessage = New System.Windows.Forms.GroupBox()
        Me.txt_ContextMessage = New System.Windows.Forms.TextBox()
        Me.btn_confirm = New DevExpress.XtraEditors.CheckButton()
        Me.ContextMenuStrip1_production_input = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_ad_item_input = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_delete_item_input = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip2_production_output = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_ad_item_output = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_delete_item_output = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txt_transform_name = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.Group_pipe_production_input, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_pipe_production_input.SuspendLayout()
        CType(Me.DataGridView1_pipe_production_input, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Group_pipe_production_output, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_pipe_production_output.SuspendLayout()
        CType(Me.DataGridView2_pipe_production_output, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        Me.GroupBox_ContextMessage.SuspendLayout()
        Me.ContextMenuStrip1_production_input.SuspendLayout()
        Me.ContextMenuStrip2_production_output.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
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
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Lbl_Title.Size = New System.Drawing.Size(903, 20)
        Me.Lbl_Title.TabIndex = 130
        Me.Lbl_Title.Text = "จับคู่สินค้าต้นทาง-ปลายทาง"
        '
        'Combo_process_group
        '
        Me.Combo_process_group.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_process_group.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_process_group.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_process_group.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_process_group.FormattingEnabled = True
        Me.Combo_process_group.Location = New System.Drawing.Point(144, 22)
        Me.Combo_process_group.Name = "Combo_process_group"
        Me.Combo_process_group.Size = New System.Drawing.Size(245, 26)
        Me.Combo_process_group.TabIndex = 131
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(27, 27)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(111, 16)
        Me.Label10.TabIndex = 132
        Me.Label10.Text = "นำเข้ากระบวนการ :"
        '
        'Group_pipe_production_input
        '
        Me.Group_pipe_production_input.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_pipe_production_input.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Group_pipe_production_input.AppearanceCaption.Options.UseFont = True
        Me.Group_pipe_production_input.AppearanceCaption.Options.UseForeColor = True
        Me.Group_pipe_production_input.CaptionImageOptions.Image = Global.ElvoVio._0._0.My.Resources.Resources.forward_16x16
        Me.Group_pipe_production_input.Controls.Add(Me.DataGridView1_pipe_production_input)
        Me.Group_pipe_production_input.Dock = System.Windows.Forms.DockStyle.Top
        Me.Group_pipe_production_input.Location = New System.Drawing.Point(0, 20)
        Me.Group_pipe_production_input.Name = "Group_pipe_production_input"
        Me.Group_pipe_production_input.Size = New System.Drawing.Size(903, 93)
        Me.Group_pipe_production_input.TabIndex = 308
        Me.Group_pipe_production_input.Text = "1.สินค้าต้นทาง"
        '
        'DataGridView1_pipe_production_input
        '
        Me.DataGridView1_pipe_production_input.AllowUserToAddRows = False
        Me.DataGridView1_pipe_production_input.AllowUserToDeleteRows = False
        Me.DataGridView1_pipe_production_input.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView1_pipe_production_input.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1_pipe_production_input.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1_pipe_production_input.BackgroundColor = System.Drawing.Color.Snow
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1_pipe_production_input.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridView1_pipe_production_input.ColumnHeadersHeight = 30
        Me.DataGridView1_pipe_production_input.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column5, Me.Column6, Me.ColumnPipeTypeInput, Me.Column9})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1_pipe_production_input.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1_pipe_production_input.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1_pipe_production_input.EnableHeadersVisualStyles = False
        Me.DataGridView1_pipe_production_input.Location = New System.Drawing.Point(2, 25)
        Me.DataGridView1_pipe_production_input.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridView1_pipe_production_input.Name = "DataGridView1_pipe_production_input"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1_pipe_production_input.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1_pipe_production_input.RowHeadersVisible = False
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView1_pipe_production_input.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1_pipe_production_input.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView1_pipe_production_input.Size = New System.Drawing.Size(899, 66)
        Me.DataGridView1_pipe_production_input.TabIndex = 1
        '
        'Column1
        '
        Me.Column1.FillWeight = 50.0!
        Me.Column1.HeaderText = "..."
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Text = "..."
        Me.Column1.UseColumnTextForButtonValue = True
        '
        'Column2
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column2.FillWeight = 50.0!
        Me.Column2.HeaderText = "#"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column5
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.LightGoldenrodYellow
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Blue
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column5.HeaderText = "รหัสสินค้า"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Column6
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column6.FillWeight = 200.0!
        Me.Column6.HeaderText = "ชื่อสินค้า"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        '
        'ColumnPipeTypeInput
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnPipeTypeInput.DefaultCellStyle = DataGridViewCellStyle8
        Me.ColumnPipeTypeInput.FillWeight = 120.0!
        Me.ColumnPipeTypeInput.HeaderText = "ประเภท"
        Me.ColumnPipeTypeInput.Name = "ColumnPipeTypeInput"
        Me.ColumnPipeTypeInput.ReadOnly = True
        '
        'Column9
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column9.HeaderText = "จำนวนต้นทาง"
        Me.Column9.Name = "Column9"
        '
        'Group_pipe_production_output
        '
        Me.Group_pipe_production_output.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_pipe_production_output.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.Group_pipe_production_output.AppearanceCaption.Options.UseFont = True
        Me.Group_pipe_production_output.AppearanceCaption.Options.UseForeColor = True
        Me.Group_pipe_production_output.CaptionImageOptions.Image = Global.ElvoVio._0._0.My.Resources.Resources.forward_16x16
        Me.Group_pipe_production_output.Controls.Add(Me.DataGridView2_pipe_production_output)
        Me.Group_pipe_production_output.Controls.Add(Me.SplitterControl1)
        Me.Group_pipe_production_output.Controls.Add(Me.SplitContainerControl1)
        Me.Group_pipe_production_output.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Group_pipe_production_output.Location = New System.Drawing.Point(0, 202)
        Me.Group_pipe_production_output.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Group_pipe_production_output.Name = "Group_pipe_production_output"
        Me.Group_pipe_production_output.Size = New System.Drawing.Size(903, 405)
        Me.Group_pipe_production_output.TabIndex = 309
        Me.Group_pipe_production_output.Text = "2.สินค้าปลายทาง"
        '
        'DataGridView2_pipe_production_output
        '
        Me.DataGridView2_pipe_production_output.AllowUserToAddRows = False
        Me.DataGridView2_pipe_production_output.AllowUserToDeleteRows = False
        Me.DataGridView2_pipe_production_output.AllowUserToResizeRows = False
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView2_pipe_production_output.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridView2_pipe_production_output.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView2_pipe_production_output.BackgroundColor = System.Drawing.Color.Snow
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2_pipe_production_output.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridView2_pipe_production_output.ColumnHeadersHeight = 30
        Me.DataGridView2_pipe_production_output.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewButtonColumn1, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumnPipeTypeOutput, Me.DataGridViewTextBoxColumn11, Me.Column3, Me.Column4})
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2_pipe_production_output.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridView2_pipe_production_output.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2_pipe_production_output.EnableHeadersVisualStyles = False
        Me.DataGridView2_pipe_production_output.Location = New System.Drawing.Point(2, 25)
        Me.DataGridView2_pipe_production_output.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridView2_pipe_production_output.Name = "DataGridView2_pipe_production_output"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2_pipe_production_output.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridView2_pipe_production_output.RowHeadersVisible = False
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView2_pipe_production_output.RowsDefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridView2_pipe_production_output.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView2_pipe_production_output.Size = New System.Drawing.Size(899, 208)
        Me.DataGridView2_pipe_production_output.TabIndex = 3
        '
        'DataGridViewButtonColumn1
        '
        Me.DataGridViewButtonColumn1.FillWeight = 50.0!
        Me.DataGridViewButtonColumn1.HeaderText = "..."
        Me.DataGridViewButtonColumn1.Name = "DataGridViewButtonColumn1"
        Me.DataGridViewButtonColumn1.ReadOnly = True
        Me.DataGridViewButtonColumn1.Text = "..."
        Me.DataGridViewButtonColumn1.UseColumnTextForButtonValue = True
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn1.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "#"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn2.HeaderText = "รหัสปลายทาง"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn3.FillWeight = 200.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "ชื่อสินค้า"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumnPipeTypeOutput
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumnPipeTypeOutput.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumnPipeTypeOutput.FillWeight = 120.0!
        Me.DataGridViewTextBoxColumnPipeTypeOutput.HeaderText = "ประเภท"
        Me.DataGridViewTextBoxColumnPipeTypeOutput.Name = "DataGridViewTextBoxColumnPipeTypeOutput"
        Me.DataGridViewTextBoxColumnPipeTypeOutput.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn11.HeaderText = "จำนวนปลายทาง"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'Column3
        '
        Me.Column3.HeaderText = "Combo_machine"
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        Me.Column4.HeaderText = "Combo_mold"
        Me.Column4.Name = "Column4"
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SplitterControl1.Location = New System.Drawing.Point(2, 233)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(899, 6)
        Me.SplitterControl1.TabIndex = 309
        Me.SplitterControl1.TabStop = False
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SplitContainerControl1.Location = New System.Drawing.Point(2, 239)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GroupBox_ContextMessage)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.btn_confirm)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(899, 164)
        Me.SplitContainerControl1.SplitterPosition = 649
        Me.SplitContainerControl1.TabIndex = 308
        '
        'GroupBox_ContextMessage
        '
        Me.GroupBox_ContextMessage.Controls.Add(Me.txt_ContextMessage)
        Me.GroupBox_ContextMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox_ContextMessage.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_ContextMessage.ForeColor = System.Drawing.Color.Red
        Me.GroupBox_ContextMessage.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox_ContextMessage.Name = "GroupBox_ContextMessage"
        Me.GroupBox_ContextMessage.Size = New System.Drawing.Size(649, 164)
        Me.GroupBox_ContextMessage.TabIndex = 306
        Me.GroupBox_ContextMessage.TabStop = False
        Me.GroupBox_ContextMessage.Text = "คำแนะนำ"
        '
        'txt_ContextMessage
        '
        Me.txt_ContextMessage.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_ContextMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt_ContextMessage.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ContextMessage.Location = New System.Drawing.Point(3, 19)
        Me.txt_ContextMessage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_ContextMessage.Multiline = True
        Me.txt_ContextMessage.Name = "txt_ContextMessage"
        Me.txt_ContextMessage.ReadOnly = True
        Me.txt_ContextMessage.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_ContextMessage.Size = New System.Drawing.Size(643, 142)
        Me.txt_ContextMessage.TabIndex = 285
        '
        'btn_confirm
        '
        Me.btn_confirm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_confirm.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_confirm.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_confirm.Appearance.Options.UseFont = True
        Me.btn_confirm.Appearance.Options.UseForeColor = True
        Me.btn_confirm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_confirm.ImageOptions.Image = Global.ElvoVio._0._0.My.Resources.Resources.apply_32x32
        Me.btn_confirm.Location = New System.Drawing.Point(74, 119)
        Me.btn_confirm.Name = "btn_confirm"
        Me.btn_confirm.Size = New System.Drawing.Size(160, 35)
        Me.btn_confirm.TabIndex = 312
        Me.btn_confirm.Text = "บันทึกข้อมูล"
        '
        'ContextMenuStrip1_production_input
        '
        Me.ContextMenuStrip1_production_input.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_ad_item_input, Me.btn_delete_item_input})
        Me.ContextMenuStrip1_production_input.Name = "ContextMenuStrip1_production_input"
        Me.ContextMenuStrip1_production_input.Size = New System.Drawing.Size(189, 80)
        '
        'btn_ad_item_input
        '
        Me.btn_ad_item_input.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ad_item_input.ForeColor = System.Drawing.Color.Blue
        Me.btn_ad_item_input.Image = Global.ElvoVio._0._0.My.Resources.Resources.add_32x32
        Me.btn_ad_item_input.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_ad_item_input.Name = "btn_ad_item_input"
        Me.btn_ad_item_input.Size = New System.Drawing.Size(188, 38)
        Me.btn_ad_item_input.Text = "1.เปลี่ยนต้นทาง"
        '
        'btn_delete_item_input
        '
        Me.btn_delete_item_input.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_delete_item_input.ForeColor = System.Drawing.Color.Red
        Me.btn_delete_item_input.Image = Global.ElvoVio._0._0.My.Resources.Resources.delete_32x32
        Me.btn_delete_item_input.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_delete_item_input.Name = "btn_delete_item_input"
        Me.btn_delete_item_input.Size = New System.Drawing.Size(188, 38)
        Me.btn_delete_item_input.Text = "2.ลบรายการ"
        '
        'ContextMenuStrip2_production_output
        '
        Me.ContextMenuStrip2_production_output.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_ad_item_output, Me.btn_delete_item_output})
        Me.ContextMenuStrip2_production_output.Name = "ContextMenuStrip2_production_output"
        Me.ContextMenuStrip2_production_output.Size = New System.Drawing.Size(174, 80)
        '
        'btn_ad_item_output
        '
        Me.btn_ad_item_output.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ad_item_output.ForeColor = System.Drawing.Color.Blue
        Me.btn_ad_item_output.Image = Global.ElvoVio._0._0.My.Resources.Resources.add_32x32
        Me.btn_ad_item_output.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_ad_item_output.Name = "btn_ad_item_output"
        Me.btn_ad_item_output.Size = New System.Drawing.Size(173, 38)
        Me.btn_ad_item_output.Text = "1.เพิ่มรายการ"
        '
        'btn_delete_item_output
        '
        Me.btn_delete_item_output.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_delete_item_output.ForeColor = System.Drawing.Color.Red
        Me.btn_delete_item_output.Image = Global.ElvoVio._0._0.My.Resources.Resources.delete_32x32
        Me.btn_delete_item_output.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_delete_item_output.Name = "btn_delete_item_output"
        Me.btn_delete_item_output.Size = New System.Drawing.Size(173, 38)
        Me.btn_delete_item_output.Text = "2.ลบรายการ"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txt_transform_name)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Combo_process_group)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 113)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(903, 89)
        Me.GroupBox1.TabIndex = 313
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "เลือกกระบวนการ"
        '
        'txt_transform_name
        '
        Me.txt_transform_name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_transform_name.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_transform_name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_transform_name.Location = New System.Drawing.Point(144, 55)
        Me.txt_transform_name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_transform_name.Name = "txt_transform_name"
        Me.txt_transform_name.Size = New System.Drawing.Size(747, 26)
        Me.txt_transform_name.TabIndex = 285
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(60, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 16)
        Me.Label1.TabIndex = 133
        Me.Label1.Text = "ชื่อสูตรจับคู่ :"
        '
        'frmPipeProductTransform_create_update
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(903, 607)
        Me.Controls.Add(Me.Group_pipe_production_output)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Group_pipe_production_input)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frmPipeProductTransform_create_update"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "จับคู่สินค้าต้นทาง-ปลายทาง"
        CType(Me.Group_pipe_production_input, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group_pipe_production_input.ResumeLayout(False)
        CType(Me.DataGridView1_pipe_production_input, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Group_pipe_production_output, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group_pipe_production_output.ResumeLayout(False)
        CType(Me.DataGridView2_pipe_production_output, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        Me.GroupBox_ContextMessage.ResumeLayout(False)
        Me.GroupBox_ContextMessage.PerformLayout()
        Me.ContextMenuStrip1_production_input.ResumeLayout(False)
        Me.ContextMenuStrip2_production_output.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Lbl_Title As Label
    Friend WithEvents Combo_process_group As ComboBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Group_pipe_production_input As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DataGridView1_pipe_production_input As DataGridView
    Friend WithEvents Group_pipe_production_output As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DataGridView2_pipe_production_output As DataGridView
    Friend WithEvents Column1 As DataGridViewButtonColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents ColumnPipeTypeInput As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewTextBoxColumn
    Friend WithEvents ContextMenuStrip1_production_input As ContextMenuStrip
    Friend WithEvents btn_ad_item_input As ToolStripMenuItem
    Friend WithEvents btn_delete_item_input As ToolStripMenuItem
    Friend WithEvents ContextMenuStrip2_production_output As ContextMenuStrip
    Friend WithEvents btn_ad_item_output As ToolStripMenuItem
    Friend WithEvents btn_delete_item_output As ToolStripMenuItem
    Friend WithEvents btn_confirm As DevExpress.XtraEditors.CheckButton
    Friend WithEvents DataGridViewButtonColumn1 As DataGridViewButtonColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumnPipeTypeOutput As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewComboBoxColumn
    Friend WithEvents Column4 As DataGridViewComboBoxColumn
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GroupBox_ContextMessage As GroupBox
    Friend WithEvents txt_ContextMessage As TextBox
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents Label1 As Label
    Friend WithEvents txt_transform_name As TextBox
End Class
