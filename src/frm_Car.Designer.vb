<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Car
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Car))
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Edit_Car_vin = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Hist = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Hist1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Hist2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_Exprot_Excel = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Delete_Car = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.txt_Search = New System.Windows.Forms.TextBox()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Txt_Status = New System.Windows.Forms.ComboBox()
        Me.Btn_Search = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_adNew = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Bran = New System.Windows.Forms.ComboBox()
        Me.CheckButton2 = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "หมายเหตุ "
        Me.ColumnHeader6.Width = 120
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "ชื่อ สกุล ลูกค้า"
        Me.ColumnHeader5.Width = 200
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "รหัสลูกค้า"
        Me.ColumnHeader4.Width = 120
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "รุ่นปี"
        Me.ColumnHeader3.Width = 120
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "สีตัวถังรถยนต์"
        Me.ColumnHeader2.Width = 140
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "รุ่นรถยนต์"
        Me.ColumnHeader13.Width = 160
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "ยี่ห้อรถยนต์"
        Me.ColumnHeader12.Width = 140
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "เลขทะเบียน"
        Me.ColumnHeader11.Width = 140
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "เลขเครื่องยนต์"
        Me.ColumnHeader10.Width = 140
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "เลขตัวถัง"
        Me.ColumnHeader9.Width = 140
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "วันที่สร้าง"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader8.Width = 0
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "*"
        Me.ColumnHeader1.Width = 40
        '
        'ListView1
        '
        Me.ListView1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView1.AllowColumnReorder = True
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader16, Me.ColumnHeader17, Me.ColumnHeader18})
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(2, 23)
        Me.ListView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(1315, 629)
        Me.ListView1.TabIndex = 0
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "อัตตรา % วิ่งส่งสินค้า"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader7.Width = 0
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "อัตตรา % วิ่งรับสินค้า"
        Me.ColumnHeader14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader14.Width = 0
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "วันที่ครอบครองรถ"
        Me.ColumnHeader15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader15.Width = 0
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "สถานะของรถ"
        Me.ColumnHeader16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader16.Width = 0
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "วันที่ของสถานะ"
        Me.ColumnHeader17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader17.Width = 0
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "ราคารถเมื่อขาย"
        Me.ColumnHeader18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader18.Width = 0
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.Btn_Edit_Car_vin, Me.Btn_Hist, Me.btn_Exprot_Excel, Me.Btn_Delete_Car})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(280, 194)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.ForeColor = System.Drawing.Color.Red
        Me.ToolStripMenuItem2.Image = My.Resources.Resources.driving_32x32
        Me.ToolStripMenuItem2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(279, 38)
        Me.ToolStripMenuItem2.Text = "1. แก้ข้อมูลรถ"
        '
        'Btn_Edit_Car_vin
        '
        Me.Btn_Edit_Car_vin.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Edit_Car_vin.ForeColor = System.Drawing.Color.Red
        Me.Btn_Edit_Car_vin.Image = My.Resources.Resources.editname_32x32
        Me.Btn_Edit_Car_vin.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Edit_Car_vin.Name = "Btn_Edit_Car_vin"
        Me.Btn_Edit_Car_vin.Size = New System.Drawing.Size(279, 38)
        Me.Btn_Edit_Car_vin.Text = "2. แก้ใขเลขตัวถังรถ"
        '
        'Btn_Hist
        '
        Me.Btn_Hist.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Hist1, Me.Btn_Hist2})
        Me.Btn_Hist.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Hist.ForeColor = System.Drawing.Color.Maroon
        Me.Btn_Hist.Image = My.Resources.Resources.driving_32x32
        Me.Btn_Hist.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Hist.Name = "Btn_Hist"
        Me.Btn_Hist.Size = New System.Drawing.Size(279, 38)
        Me.Btn_Hist.Text = "3. เช็คประวัติการรถยนต์ "
        '
        'Btn_Hist1
        '
        Me.Btn_Hist1.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Hist1.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Hist1.Image = CType(resources.GetObject("Btn_Hist1.Image"), System.Drawing.Image)
        Me.Btn_Hist1.Name = "Btn_Hist1"
        Me.Btn_Hist1.Size = New System.Drawing.Size(364, 30)
        Me.Btn_Hist1.Text = "1. ประวัติ-การแจ้งซ่อม"
        '
        'Btn_Hist2
        '
        Me.Btn_Hist2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Hist2.Image = CType(resources.GetObject("Btn_Hist2.Image"), System.Drawing.Image)
        Me.Btn_Hist2.Name = "Btn_Hist2"
        Me.Btn_Hist2.Size = New System.Drawing.Size(364, 30)
        Me.Btn_Hist2.Text = "2. ประวัติ-การเปลี่ยนอะไหล่ และบริการ "
        '
        'btn_Exprot_Excel
        '
        Me.btn_Exprot_Excel.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.btn_Exprot_Excel.ForeColor = System.Drawing.Color.Blue
        Me.btn_Exprot_Excel.Image = CType(resources.GetObject("btn_Exprot_Excel.Image"), System.Drawing.Image)
        Me.btn_Exprot_Excel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_Exprot_Excel.Name = "btn_Exprot_Excel"
        Me.btn_Exprot_Excel.Size = New System.Drawing.Size(279, 38)
        Me.btn_Exprot_Excel.Text = "4. Exprot_Excel "
        '
        'Btn_Delete_Car
        '
        Me.Btn_Delete_Car.ForeColor = System.Drawing.Color.Red
        Me.Btn_Delete_Car.Image = My.Resources.Resources.clear_32x32
        Me.Btn_Delete_Car.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Delete_Car.Name = "Btn_Delete_Car"
        Me.Btn_Delete_Car.Size = New System.Drawing.Size(279, 38)
        Me.Btn_Delete_Car.Text = "5. ลบข้อมูลรถ"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.ListView1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1319, 654)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "ข้อมูลรถยนต์"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 95)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1323, 658)
        Me.PanelControl2.TabIndex = 7
        '
        'txt_Search
        '
        Me.txt_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_Search.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Search.Location = New System.Drawing.Point(224, 51)
        Me.txt_Search.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Search.Name = "txt_Search"
        Me.txt_Search.Size = New System.Drawing.Size(451, 25)
        Me.txt_Search.TabIndex = 7
        Me.txt_Search.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupBox1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1323, 95)
        Me.PanelControl1.TabIndex = 6
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Txt_Status)
        Me.GroupBox1.Controls.Add(Me.Btn_Search)
        Me.GroupBox1.Controls.Add(Me.Btn_adNew)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.Txt_Bran)
        Me.GroupBox1.Controls.Add(Me.CheckButton2)
        Me.GroupBox1.Controls.Add(Me.LabelControl5)
        Me.GroupBox1.Controls.Add(Me.txt_Search)
        Me.GroupBox1.Controls.Add(Me.LabelControl3)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(2, 2)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(1319, 83)
        Me.GroupBox1.TabIndex = 64
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "กรองข้อมูล"
        '
        'Txt_Status
        '
        Me.Txt_Status.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Status.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Status.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Status.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Status.ForeColor = System.Drawing.Color.Black
        Me.Txt_Status.FormattingEnabled = True
        Me.Txt_Status.Items.AddRange(New Object() {"ทำงาน", "ลาออก"})
        Me.Txt_Status.Location = New System.Drawing.Point(224, 20)
        Me.Txt_Status.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Status.Name = "Txt_Status"
        Me.Txt_Status.Size = New System.Drawing.Size(189, 25)
        Me.Txt_Status.TabIndex = 106
        Me.Txt_Status.Text = "ทั้งหมด"
        '
        'Btn_Search
        '
        Me.Btn_Search.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Search.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Search.Appearance.Options.UseFont = True
        Me.Btn_Search.Appearance.Options.UseForeColor = True
        Me.Btn_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Search.ImageOptions.Image = My.Resources.Resources.zoom_16x161
        Me.Btn_Search.Location = New System.Drawing.Point(689, 51)
        Me.Btn_Search.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(83, 25)
        Me.Btn_Search.TabIndex = 57
        Me.Btn_Search.Text = "ค้นหา"
        '
        'Btn_adNew
        '
        Me.Btn_adNew.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_adNew.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_adNew.Appearance.Options.UseFont = True
        Me.Btn_adNew.Appearance.Options.UseForeColor = True
        Me.Btn_adNew.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_adNew.ImageOptions.Image = My.Resources.Resources.driving_32x32
        Me.Btn_adNew.Location = New System.Drawing.Point(2, 20)
        Me.Btn_adNew.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_adNew.Name = "Btn_adNew"
        Me.Btn_adNew.Size = New System.Drawing.Size(141, 40)
        Me.Btn_adNew.TabIndex = 4
        Me.Btn_adNew.Text = "+ เพิ่มข้อมูลรถ"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(159, 24)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl2.TabIndex = 107
        Me.LabelControl2.Text = "สถานะรถ :"
        '
        'Txt_Bran
        '
        Me.Txt_Bran.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Bran.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Bran.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Bran.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Bran.ForeColor = System.Drawing.Color.Black
        Me.Txt_Bran.FormattingEnabled = True
        Me.Txt_Bran.Location = New System.Drawing.Point(486, 20)
        Me.Txt_Bran.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Bran.Name = "Txt_Bran"
        Me.Txt_Bran.Size = New System.Drawing.Size(189, 25)
        Me.Txt_Bran.TabIndex = 104
        Me.Txt_Bran.Text = "ทั้งหมด"
        '
        'CheckButton2
        '
        Me.CheckButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton2.Appearance.Options.UseFont = True
        Me.CheckButton2.Appearance.Options.UseForeColor = True
        Me.CheckButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton2.ImageOptions.Image = CType(resources.GetObject("CheckButton2.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButton2.Location = New System.Drawing.Point(792, 51)
        Me.CheckButton2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton2.Name = "CheckButton2"
        Me.CheckButton2.Size = New System.Drawing.Size(73, 25)
        Me.CheckButton2.TabIndex = 20
        Me.CheckButton2.Text = "Reset"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(433, 24)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(47, 16)
        Me.LabelControl5.TabIndex = 105
        Me.LabelControl5.Text = "ยี้ห้อรถ :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(179, 56)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(30, 16)
        Me.LabelControl3.TabIndex = 8
        Me.LabelControl3.Text = "ค้นหา"
        '
        'frm_Car
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1323, 753)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frm_Car.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_Car"
        Me.Text = "จัดการข้อมูลรถยนต์"
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CheckButton2 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Btn_adNew As DevExpress.XtraEditors.CheckButton
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader13 As ColumnHeader
    Friend WithEvents ColumnHeader12 As ColumnHeader
    Friend WithEvents ColumnHeader11 As ColumnHeader
    Friend WithEvents ColumnHeader10 As ColumnHeader
    Friend WithEvents ColumnHeader9 As ColumnHeader
    Friend WithEvents ColumnHeader8 As ColumnHeader
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ListView1 As ListView
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txt_Search As TextBox
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Btn_Search As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ColumnHeader7 As ColumnHeader
    Friend WithEvents ColumnHeader14 As ColumnHeader
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents btn_Exprot_Excel As ToolStripMenuItem
    Friend WithEvents Btn_Hist As ToolStripMenuItem
    Friend WithEvents Btn_Hist1 As ToolStripMenuItem
    Friend WithEvents Btn_Hist2 As ToolStripMenuItem
    Friend WithEvents Btn_Edit_Car_vin As ToolStripMenuItem
    Friend WithEvents ColumnHeader15 As ColumnHeader
    Friend WithEvents ColumnHeader16 As ColumnHeader
    Friend WithEvents ColumnHeader17 As ColumnHeader
    Friend WithEvents ColumnHeader18 As ColumnHeader
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Txt_Status As ComboBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Bran As ComboBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents Btn_Delete_Car As ToolStripMenuItem
End Class
