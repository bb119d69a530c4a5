Partial Class frm_insert_Mouney
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_insert_Mouney))
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PrintPreviewพมพออกรายงานToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Monney_Sen_to = New System.Windows.Forms.ToolStripMenuItem()
        Me.Edit_Items_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Delete_Item = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader28 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader27 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader26 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader25 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader23 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_UP = New DevExpress.XtraEditors.CheckButton()
        Me.Combo_Book_Name_Search = New System.Windows.Forms.ComboBox()
        Me.txt_Search = New System.Windows.Forms.TextBox()
        Me.Combo_Type = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Search = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Refrest = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Dow = New DevExpress.XtraEditors.CheckButton()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Save_Monney_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip_Export = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Oln_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Txt_Total_Pay_M = New System.Windows.Forms.TextBox()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Total_Money = New System.Windows.Forms.TextBox()
        Me.Txt_Total_RCV_M = New System.Windows.Forms.TextBox()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader33 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader34 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_EM_Pay = New System.Windows.Forms.ComboBox()
        Me.Combo_EM_RCV = New System.Windows.Forms.ComboBox()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.Lbl_Book_s = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Book_Name_s = New System.Windows.Forms.TextBox()
        Me.Txt_Book_ID = New System.Windows.Forms.TextBox()
        Me.Lbl_Book_ID = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_AdPic = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton3 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Save = New DevExpress.XtraEditors.DropDownButton()
        Me.btn_del = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Del_All = New DevExpress.XtraEditors.CheckButton()
        Me.Txt_Total_Monney = New System.Windows.Forms.TextBox()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Total_Qty = New System.Windows.Forms.TextBox()
        Me.Txt_Qty = New System.Windows.Forms.TextBox()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_OK = New DevExpress.XtraEditors.CheckButton()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.CheckButton2 = New DevExpress.XtraEditors.CheckButton()
        Me.Lbl_Type = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Bills = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Remark = New System.Windows.Forms.ComboBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Money = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Combo_Detail = New System.Windows.Forms.ComboBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_BK_Name = New System.Windows.Forms.ComboBox()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.Btn_Print_Report_Date = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Export_Excell = New DevExpress.XtraEditors.DropDownButton()
        Me.Btn_Print_Preview = New DevExpress.XtraEditors.CheckButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Btn_Pay_M = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_RCV_M = New DevExpress.XtraEditors.CheckButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.ContextMenuStrip_Export.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.Txt_Bills.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintPreviewพมพออกรายงานToolStripMenuItem, Me.Monney_Sen_to, Me.Edit_Items_ToolStripMenuItem, Me.Delete_Item})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(337, 156)
        '
        'PrintPreviewพมพออกรายงานToolStripMenuItem
        '
        Me.PrintPreviewพมพออกรายงานToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintPreviewพมพออกรายงานToolStripMenuItem.ForeColor = System.Drawing.Color.Blue
        Me.PrintPreviewพมพออกรายงานToolStripMenuItem.Image = CType(resources.GetObject("PrintPreviewพมพออกรายงานToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintPreviewพมพออกรายงานToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrintPreviewพมพออกรายงานToolStripMenuItem.Name = "PrintPreviewพมพออกรายงานToolStripMenuItem"
        Me.PrintPreviewพมพออกรายงานToolStripMenuItem.Size = New System.Drawing.Size(336, 38)
        Me.PrintPreviewพมพออกรายงานToolStripMenuItem.Text = "Print Preview พิมพ์รายงานตามวันที่"
        '
        'Monney_Sen_to
        '
        Me.Monney_Sen_to.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Monney_Sen_to.ForeColor = System.Drawing.Color.Blue
        Me.Monney_Sen_to.Image = CType(resources.GetObject("Monney_Sen_to.Image"), System.Drawing.Image)
        Me.Monney_Sen_to.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Monney_Sen_to.Name = "Monney_Sen_to"
        Me.Monney_Sen_to.Size = New System.Drawing.Size(336, 38)
        Me.Monney_Sen_to.Text = "โอนยอดเงินระหว่างบัญชี"
        '
        'Edit_Items_ToolStripMenuItem
        '
        Me.Edit_Items_ToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Edit_Items_ToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.Edit_Items_ToolStripMenuItem.Image = CType(resources.GetObject("Edit_Items_ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.Edit_Items_ToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Edit_Items_ToolStripMenuItem.Name = "Edit_Items_ToolStripMenuItem"
        Me.Edit_Items_ToolStripMenuItem.Size = New System.Drawing.Size(336, 38)
        Me.Edit_Items_ToolStripMenuItem.Text = "Edit แก้ไขรายการ"
        '
        'Delete_Item
        '
        Me.Delete_Item.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Delete_Item.ForeColor = System.Drawing.Color.Red
        Me.Delete_Item.Image = CType(resources.GetObject("Delete_Item.Image"), System.Drawing.Image)
        Me.Delete_Item.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Delete_Item.Name = "Delete_Item"
        Me.Delete_Item.Size = New System.Drawing.Size(336, 38)
        Me.Delete_Item.Text = "Delete ลบรายการ"
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "ผู้จ่าย"
        Me.ColumnHeader10.Width = 100
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "ผู้รับ"
        Me.ColumnHeader9.Width = 100
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "   หมายเหตุ"
        Me.ColumnHeader8.Width = 500
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "รวมยอดเงินจ่าย"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader7.Width = 110
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "รวมยอดเงินรับ"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader6.Width = 110
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "เงินจ่าย/หน่วย"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 90
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "เงินรับ/หน่วย"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 90
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "จำนวน"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "รายการ / รายละเอียด"
        Me.ColumnHeader1.Width = 250
        '
        'ColumnHeader28
        '
        Me.ColumnHeader28.Text = "ชนิดของรายการ"
        Me.ColumnHeader28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader28.Width = 100
        '
        'ColumnHeader27
        '
        Me.ColumnHeader27.Text = "ชื่อสมุดบัญชี"
        Me.ColumnHeader27.Width = 170
        '
        'ColumnHeader26
        '
        Me.ColumnHeader26.Text = "เลขที่"
        Me.ColumnHeader26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader26.Width = 140
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.Text = "วันที่"
        Me.ColumnHeader25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader25.Width = 110
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "*"
        Me.ColumnHeader23.Width = 30
        '
        'ListView1
        '
        Me.ListView1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader23, Me.ColumnHeader25, Me.ColumnHeader26, Me.ColumnHeader27, Me.ColumnHeader28, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10})
        Me.ListView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(2, 68)
        Me.ListView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(1510, 242)
        Me.ListView1.TabIndex = 6
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.ListView1)
        Me.PanelControl2.Controls.Add(Me.GroupControl3)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 466)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1514, 312)
        Me.PanelControl2.TabIndex = 4
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.LabelControl13)
        Me.GroupControl3.Controls.Add(Me.Btn_UP)
        Me.GroupControl3.Controls.Add(Me.Combo_Book_Name_Search)
        Me.GroupControl3.Controls.Add(Me.txt_Search)
        Me.GroupControl3.Controls.Add(Me.Combo_Type)
        Me.GroupControl3.Controls.Add(Me.Label1)
        Me.GroupControl3.Controls.Add(Me.DateTimePicker3)
        Me.GroupControl3.Controls.Add(Me.LabelControl9)
        Me.GroupControl3.Controls.Add(Me.Label6)
        Me.GroupControl3.Controls.Add(Me.DateTimePicker2)
        Me.GroupControl3.Controls.Add(Me.LabelControl8)
        Me.GroupControl3.Controls.Add(Me.Btn_Search)
        Me.GroupControl3.Controls.Add(Me.btn_Refrest)
        Me.GroupControl3.Controls.Add(Me.Btn_Dow)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl3.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(1510, 66)
        Me.GroupControl3.TabIndex = 66
        Me.GroupControl3.Text = "ค้นหาข้อมูล รายรับ - รายจ่าย"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl13.Location = New System.Drawing.Point(496, 37)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(66, 21)
        Me.LabelControl13.TabIndex = 67
        Me.LabelControl13.Text = "สมุดบัญชี"
        '
        'Btn_UP
        '
        Me.Btn_UP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_UP.Image = CType(resources.GetObject("Btn_UP.Image"), System.Drawing.Image)
        Me.Btn_UP.Location = New System.Drawing.Point(968, 2)
        Me.Btn_UP.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_UP.Name = "Btn_UP"
        Me.Btn_UP.Size = New System.Drawing.Size(28, 22)
        Me.Btn_UP.TabIndex = 76
        Me.Btn_UP.Text = "CheckButton1"
        Me.Btn_UP.ToolTip = "เปิด รายการสินค้า"
        '
        'Combo_Book_Name_Search
        '
        Me.Combo_Book_Name_Search.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Book_Name_Search.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Book_Name_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_Book_Name_Search.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combo_Book_Name_Search.ForeColor = System.Drawing.Color.Black
        Me.Combo_Book_Name_Search.FormattingEnabled = True
        Me.Combo_Book_Name_Search.Location = New System.Drawing.Point(562, 32)
        Me.Combo_Book_Name_Search.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_Book_Name_Search.Name = "Combo_Book_Name_Search"
        Me.Combo_Book_Name_Search.Size = New System.Drawing.Size(276, 28)
        Me.Combo_Book_Name_Search.TabIndex = 66
        Me.Combo_Book_Name_Search.Tag = ""
        '
        'txt_Search
        '
        Me.txt_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_Search.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Search.ForeColor = System.Drawing.Color.Gray
        Me.txt_Search.Location = New System.Drawing.Point(1071, 30)
        Me.txt_Search.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Search.Name = "txt_Search"
        Me.txt_Search.Size = New System.Drawing.Size(181, 27)
        Me.txt_Search.TabIndex = 56
        Me.txt_Search.Text = "รายการ / หมายเหตุ"
        Me.txt_Search.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Combo_Type
        '
        Me.Combo_Type.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Type.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Type.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_Type.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combo_Type.ForeColor = System.Drawing.Color.Black
        Me.Combo_Type.FormattingEnabled = True
        Me.Combo_Type.Location = New System.Drawing.Point(881, 32)
        Me.Combo_Type.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_Type.Name = "Combo_Type"
        Me.Combo_Type.Size = New System.Drawing.Size(137, 28)
        Me.Combo_Type.TabIndex = 65
        Me.Combo_Type.Text = "ทั้งหมด"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(12, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 20)
        Me.Label1.TabIndex = 59
        Me.Label1.Text = "จากวันที่"
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker3.CalendarMonthBackground = System.Drawing.Color.White
        Me.DateTimePicker3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker3.Location = New System.Drawing.Point(310, 30)
        Me.DateTimePicker3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(171, 26)
        Me.DateTimePicker3.TabIndex = 61
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl9.Location = New System.Drawing.Point(846, 36)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(31, 21)
        Me.LabelControl9.TabIndex = 64
        Me.LabelControl9.Text = "ชนิด"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(253, 34)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 20)
        Me.Label6.TabIndex = 62
        Me.Label6.Text = "ถึงวันที่"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(69, 30)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(178, 26)
        Me.DateTimePicker2.TabIndex = 60
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl8.Location = New System.Drawing.Point(1025, 37)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(39, 21)
        Me.LabelControl8.TabIndex = 57
        Me.LabelControl8.Text = "ค้นหา"
        '
        'Btn_Search
        '
        Me.Btn_Search.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Search.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Search.Appearance.Options.UseFont = True
        Me.Btn_Search.Appearance.Options.UseForeColor = True
        Me.Btn_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Search.Image = CType(resources.GetObject("Btn_Search.Image"), System.Drawing.Image)
        Me.Btn_Search.Location = New System.Drawing.Point(1260, 30)
        Me.Btn_Search.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(70, 27)
        Me.Btn_Search.TabIndex = 63
        Me.Btn_Search.Text = "ค้นหา"
        '
        'btn_Refrest
        '
        Me.btn_Refrest.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Refrest.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Refrest.Appearance.Options.UseFont = True
        Me.btn_Refrest.Appearance.Options.UseForeColor = True
        Me.btn_Refrest.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Refrest.Image = CType(resources.GetObject("btn_Refrest.Image"), System.Drawing.Image)
        Me.btn_Refrest.Location = New System.Drawing.Point(1353, 28)
        Me.btn_Refrest.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Refrest.Name = "btn_Refrest"
        Me.btn_Refrest.Size = New System.Drawing.Size(73, 27)
        Me.btn_Refrest.TabIndex = 58
        Me.btn_Refrest.Text = "Reset"
        '
        'Btn_Dow
        '
        Me.Btn_Dow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Dow.Image = CType(resources.GetObject("Btn_Dow.Image"), System.Drawing.Image)
        Me.Btn_Dow.Location = New System.Drawing.Point(968, 2)
        Me.Btn_Dow.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Dow.Name = "Btn_Dow"
        Me.Btn_Dow.Size = New System.Drawing.Size(28, 22)
        Me.Btn_Dow.TabIndex = 75
        Me.Btn_Dow.Text = "CheckButton1"
        Me.Btn_Dow.ToolTip = "เปิด รายการสินค้า"
        Me.Btn_Dow.Visible = False
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Save_Monney_ToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(244, 34)
        '
        'Save_Monney_ToolStripMenuItem
        '
        Me.Save_Monney_ToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save_Monney_ToolStripMenuItem.Image = CType(resources.GetObject("Save_Monney_ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.Save_Monney_ToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Save_Monney_ToolStripMenuItem.Name = "Save_Monney_ToolStripMenuItem"
        Me.Save_Monney_ToolStripMenuItem.Size = New System.Drawing.Size(243, 30)
        Me.Save_Monney_ToolStripMenuItem.Text = "Line ส่งข้อความทางไลน์"
        '
        'ContextMenuStrip_Export
        '
        Me.ContextMenuStrip_Export.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Oln_ToolStripMenuItem})
        Me.ContextMenuStrip_Export.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip_Export.Size = New System.Drawing.Size(236, 32)
        '
        'Oln_ToolStripMenuItem
        '
        Me.Oln_ToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oln_ToolStripMenuItem.Image = CType(resources.GetObject("Oln_ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.Oln_ToolStripMenuItem.Name = "Oln_ToolStripMenuItem"
        Me.Oln_ToolStripMenuItem.Size = New System.Drawing.Size(235, 28)
        Me.Oln_ToolStripMenuItem.Text = "โอนยอดเงินระหว่างบัญชี"
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'Txt_Total_Pay_M
        '
        Me.Txt_Total_Pay_M.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Pay_M.ForeColor = System.Drawing.Color.Red
        Me.Txt_Total_Pay_M.Location = New System.Drawing.Point(1106, 0)
        Me.Txt_Total_Pay_M.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Total_Pay_M.Name = "Txt_Total_Pay_M"
        Me.Txt_Total_Pay_M.Size = New System.Drawing.Size(163, 30)
        Me.Txt_Total_Pay_M.TabIndex = 20
        Me.Txt_Total_Pay_M.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl10.Location = New System.Drawing.Point(1149, 33)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(94, 21)
        Me.LabelControl10.TabIndex = 19
        Me.LabelControl10.Text = "รวม รายจ่าย"
        '
        'Txt_Total_Money
        '
        Me.Txt_Total_Money.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Money.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Total_Money.Location = New System.Drawing.Point(1273, 0)
        Me.Txt_Total_Money.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Total_Money.Name = "Txt_Total_Money"
        Me.Txt_Total_Money.Size = New System.Drawing.Size(172, 30)
        Me.Txt_Total_Money.TabIndex = 18
        Me.Txt_Total_Money.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Total_RCV_M
        '
        Me.Txt_Total_RCV_M.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_RCV_M.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Txt_Total_RCV_M.Location = New System.Drawing.Point(940, 0)
        Me.Txt_Total_RCV_M.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Total_RCV_M.Name = "Txt_Total_RCV_M"
        Me.Txt_Total_RCV_M.Size = New System.Drawing.Size(161, 30)
        Me.Txt_Total_RCV_M.TabIndex = 17
        Me.Txt_Total_RCV_M.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl11.Location = New System.Drawing.Point(1296, 33)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(151, 21)
        Me.LabelControl11.TabIndex = 16
        Me.LabelControl11.Text = "รวมยอดเงินคงเหลือ"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl12.Location = New System.Drawing.Point(987, 33)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(84, 21)
        Me.LabelControl12.TabIndex = 15
        Me.LabelControl12.Text = "รวม รายรับ"
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.Txt_Total_Pay_M)
        Me.PanelControl4.Controls.Add(Me.LabelControl10)
        Me.PanelControl4.Controls.Add(Me.Txt_Total_Money)
        Me.PanelControl4.Controls.Add(Me.Txt_Total_RCV_M)
        Me.PanelControl4.Controls.Add(Me.LabelControl11)
        Me.PanelControl4.Controls.Add(Me.LabelControl12)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl4.Location = New System.Drawing.Point(0, 778)
        Me.PanelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(1514, 59)
        Me.PanelControl4.TabIndex = 5
        '
        'ListView2
        '
        Me.ListView2.AllowDrop = True
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader18, Me.ColumnHeader19, Me.ColumnHeader20, Me.ColumnHeader33, Me.ColumnHeader34, Me.ColumnHeader5})
        Me.ListView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ListView2.FullRowSelect = True
        Me.ListView2.GridLines = True
        Me.ListView2.Location = New System.Drawing.Point(2, 24)
        Me.ListView2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(1201, 191)
        Me.ListView2.TabIndex = 9
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "*"
        Me.ColumnHeader18.Width = 30
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "          รายการ/รายละเอียด"
        Me.ColumnHeader19.Width = 350
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "จำนวน"
        Me.ColumnHeader20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader33
        '
        Me.ColumnHeader33.Text = "ยอดเงิน/หน่วย"
        Me.ColumnHeader33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader33.Width = 80
        '
        'ColumnHeader34
        '
        Me.ColumnHeader34.Text = "รวมยอดเงิน  "
        Me.ColumnHeader34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader34.Width = 120
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "หมายเหตุรายการ"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader5.Width = 400
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Location = New System.Drawing.Point(514, 438)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(62, 21)
        Me.LabelControl19.TabIndex = 85
        Me.LabelControl19.Text = "ผู้จ่ายเงิน"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Location = New System.Drawing.Point(274, 438)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(53, 21)
        Me.LabelControl17.TabIndex = 84
        Me.LabelControl17.Text = "ผู้รับเงิน"
        '
        'Combo_EM_Pay
        '
        Me.Combo_EM_Pay.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_EM_Pay.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_EM_Pay.BackColor = System.Drawing.Color.White
        Me.Combo_EM_Pay.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combo_EM_Pay.ForeColor = System.Drawing.Color.Black
        Me.Combo_EM_Pay.FormattingEnabled = True
        Me.Combo_EM_Pay.Location = New System.Drawing.Point(439, 406)
        Me.Combo_EM_Pay.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_EM_Pay.Name = "Combo_EM_Pay"
        Me.Combo_EM_Pay.Size = New System.Drawing.Size(200, 28)
        Me.Combo_EM_Pay.TabIndex = 83
        Me.Combo_EM_Pay.Tag = ""
        Me.Combo_EM_Pay.Text = "-"
        '
        'Combo_EM_RCV
        '
        Me.Combo_EM_RCV.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_EM_RCV.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_EM_RCV.BackColor = System.Drawing.Color.White
        Me.Combo_EM_RCV.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combo_EM_RCV.ForeColor = System.Drawing.Color.Black
        Me.Combo_EM_RCV.FormattingEnabled = True
        Me.Combo_EM_RCV.Location = New System.Drawing.Point(206, 406)
        Me.Combo_EM_RCV.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_EM_RCV.Name = "Combo_EM_RCV"
        Me.Combo_EM_RCV.Size = New System.Drawing.Size(200, 28)
        Me.Combo_EM_RCV.TabIndex = 82
        Me.Combo_EM_RCV.Tag = ""
        Me.Combo_EM_RCV.Text = "-"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Location = New System.Drawing.Point(944, 412)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(31, 21)
        Me.LabelControl16.TabIndex = 79
        Me.LabelControl16.Text = "บาท"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Location = New System.Drawing.Point(835, 439)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(79, 21)
        Me.LabelControl15.TabIndex = 78
        Me.LabelControl15.Text = "รวมยอดเงิน"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.Lbl_Book_s)
        Me.GroupControl2.Controls.Add(Me.Txt_Book_Name_s)
        Me.GroupControl2.Controls.Add(Me.Txt_Book_ID)
        Me.GroupControl2.Controls.Add(Me.Lbl_Book_ID)
        Me.GroupControl2.Controls.Add(Me.Btn_AdPic)
        Me.GroupControl2.Controls.Add(Me.CheckButton3)
        Me.GroupControl2.Controls.Add(Me.CheckButton1)
        Me.GroupControl2.Controls.Add(Me.Btn_Save)
        Me.GroupControl2.Controls.Add(Me.LabelControl19)
        Me.GroupControl2.Controls.Add(Me.LabelControl17)
        Me.GroupControl2.Controls.Add(Me.Combo_EM_Pay)
        Me.GroupControl2.Controls.Add(Me.Combo_EM_RCV)
        Me.GroupControl2.Controls.Add(Me.btn_del)
        Me.GroupControl2.Controls.Add(Me.btn_Del_All)
        Me.GroupControl2.Controls.Add(Me.LabelControl16)
        Me.GroupControl2.Controls.Add(Me.LabelControl15)
        Me.GroupControl2.Controls.Add(Me.Txt_Total_Monney)
        Me.GroupControl2.Controls.Add(Me.LabelControl18)
        Me.GroupControl2.Controls.Add(Me.Txt_Total_Qty)
        Me.GroupControl2.Controls.Add(Me.Txt_Qty)
        Me.GroupControl2.Controls.Add(Me.LabelControl14)
        Me.GroupControl2.Controls.Add(Me.Btn_OK)
        Me.GroupControl2.Controls.Add(Me.GroupControl5)
        Me.GroupControl2.Controls.Add(Me.CheckButton2)
        Me.GroupControl2.Controls.Add(Me.Lbl_Type)
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Controls.Add(Me.Txt_Bills)
        Me.GroupControl2.Controls.Add(Me.LabelControl6)
        Me.GroupControl2.Controls.Add(Me.Combo_Remark)
        Me.GroupControl2.Controls.Add(Me.LabelControl5)
        Me.GroupControl2.Controls.Add(Me.Txt_Money)
        Me.GroupControl2.Controls.Add(Me.LabelControl4)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.DateTimePicker1)
        Me.GroupControl2.Controls.Add(Me.Combo_Detail)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.Combo_BK_Name)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(274, 2)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(1234, 460)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "กรอกข้อมูล"
        '
        'Lbl_Book_s
        '
        Me.Lbl_Book_s.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Book_s.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Book_s.Location = New System.Drawing.Point(899, 82)
        Me.Lbl_Book_s.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Book_s.Name = "Lbl_Book_s"
        Me.Lbl_Book_s.Size = New System.Drawing.Size(90, 21)
        Me.Lbl_Book_s.TabIndex = 98
        Me.Lbl_Book_s.Text = "บัญชี/สาขา :"
        '
        'Txt_Book_Name_s
        '
        Me.Txt_Book_Name_s.Enabled = False
        Me.Txt_Book_Name_s.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Book_Name_s.ForeColor = System.Drawing.Color.Blue
        Me.Txt_Book_Name_s.Location = New System.Drawing.Point(987, 80)
        Me.Txt_Book_Name_s.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Book_Name_s.Name = "Txt_Book_Name_s"
        Me.Txt_Book_Name_s.ReadOnly = True
        Me.Txt_Book_Name_s.Size = New System.Drawing.Size(226, 27)
        Me.Txt_Book_Name_s.TabIndex = 97
        Me.Txt_Book_Name_s.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Book_ID
        '
        Me.Txt_Book_ID.Enabled = False
        Me.Txt_Book_ID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Book_ID.ForeColor = System.Drawing.Color.Blue
        Me.Txt_Book_ID.Location = New System.Drawing.Point(719, 79)
        Me.Txt_Book_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Book_ID.Name = "Txt_Book_ID"
        Me.Txt_Book_ID.ReadOnly = True
        Me.Txt_Book_ID.Size = New System.Drawing.Size(173, 27)
        Me.Txt_Book_ID.TabIndex = 96
        Me.Txt_Book_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Book_ID
        '
        Me.Lbl_Book_ID.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Book_ID.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Book_ID.Location = New System.Drawing.Point(630, 80)
        Me.Lbl_Book_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Book_ID.Name = "Lbl_Book_ID"
        Me.Lbl_Book_ID.Size = New System.Drawing.Size(83, 23)
        Me.Lbl_Book_ID.TabIndex = 95
        Me.Lbl_Book_ID.Text = "เลขบัญชี :"
        '
        'Btn_AdPic
        '
        Me.Btn_AdPic.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_AdPic.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_AdPic.Appearance.Options.UseFont = True
        Me.Btn_AdPic.Appearance.Options.UseForeColor = True
        Me.Btn_AdPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_AdPic.Image = CType(resources.GetObject("Btn_AdPic.Image"), System.Drawing.Image)
        Me.Btn_AdPic.Location = New System.Drawing.Point(500, 78)
        Me.Btn_AdPic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_AdPic.Name = "Btn_AdPic"
        Me.Btn_AdPic.Size = New System.Drawing.Size(99, 31)
        Me.Btn_AdPic.TabIndex = 94
        Me.Btn_AdPic.Text = "รูปภาพ"
        '
        'CheckButton3
        '
        Me.CheckButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton3.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton3.Appearance.Options.UseFont = True
        Me.CheckButton3.Appearance.Options.UseForeColor = True
        Me.CheckButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton3.Image = CType(resources.GetObject("CheckButton3.Image"), System.Drawing.Image)
        Me.CheckButton3.Location = New System.Drawing.Point(464, 148)
        Me.CheckButton3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton3.Name = "CheckButton3"
        Me.CheckButton3.Size = New System.Drawing.Size(29, 28)
        Me.CheckButton3.TabIndex = 93
        '
        'CheckButton1
        '
        Me.CheckButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton1.Appearance.Options.UseFont = True
        Me.CheckButton1.Appearance.Options.UseForeColor = True
        Me.CheckButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton1.Image = CType(resources.GetObject("CheckButton1.Image"), System.Drawing.Image)
        Me.CheckButton1.Location = New System.Drawing.Point(464, 79)
        Me.CheckButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(29, 28)
        Me.CheckButton1.TabIndex = 92
        '
        'Btn_Save
        '
        Me.Btn_Save.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Save.Appearance.Options.UseFont = True
        Me.Btn_Save.Appearance.Options.UseForeColor = True
        Me.Btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Save.Image = CType(resources.GetObject("Btn_Save.Image"), System.Drawing.Image)
        Me.Btn_Save.Location = New System.Drawing.Point(1020, 406)
        Me.Btn_Save.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Save.Name = "Btn_Save"
        Me.Btn_Save.Size = New System.Drawing.Size(194, 47)
        Me.Btn_Save.TabIndex = 91
        Me.Btn_Save.Text = "บันทึกข้อมูล"
        Me.Btn_Save.ToolTip = "คลิกปุ่มเพื่อบันทึก หรือ ส่งข้อความทางไลน์"
        '
        'btn_del
        '
        Me.btn_del.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_del.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_del.Appearance.Options.UseFont = True
        Me.btn_del.Appearance.Options.UseForeColor = True
        Me.btn_del.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_del.Image = CType(resources.GetObject("btn_del.Image"), System.Drawing.Image)
        Me.btn_del.Location = New System.Drawing.Point(120, 406)
        Me.btn_del.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_del.Name = "btn_del"
        Me.btn_del.Size = New System.Drawing.Size(66, 26)
        Me.btn_del.TabIndex = 81
        Me.btn_del.Text = "Delete"
        '
        'btn_Del_All
        '
        Me.btn_Del_All.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Del_All.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_Del_All.Appearance.Options.UseFont = True
        Me.btn_Del_All.Appearance.Options.UseForeColor = True
        Me.btn_Del_All.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Del_All.Image = CType(resources.GetObject("btn_Del_All.Image"), System.Drawing.Image)
        Me.btn_Del_All.Location = New System.Drawing.Point(15, 406)
        Me.btn_Del_All.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Del_All.Name = "btn_Del_All"
        Me.btn_Del_All.Size = New System.Drawing.Size(91, 26)
        Me.btn_Del_All.TabIndex = 80
        Me.btn_Del_All.Text = "Delete ALL"
        '
        'Txt_Total_Monney
        '
        Me.Txt_Total_Monney.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Monney.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Monney.Location = New System.Drawing.Point(797, 406)
        Me.Txt_Total_Monney.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Total_Monney.Name = "Txt_Total_Monney"
        Me.Txt_Total_Monney.ReadOnly = True
        Me.Txt_Total_Monney.Size = New System.Drawing.Size(139, 30)
        Me.Txt_Total_Monney.TabIndex = 77
        Me.Txt_Total_Monney.Text = "0.00"
        Me.Txt_Total_Monney.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Location = New System.Drawing.Point(719, 439)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(70, 21)
        Me.LabelControl18.TabIndex = 75
        Me.LabelControl18.Text = "รวมจำนวน"
        '
        'Txt_Total_Qty
        '
        Me.Txt_Total_Qty.BackColor = System.Drawing.Color.White
        Me.Txt_Total_Qty.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Qty.Location = New System.Drawing.Point(716, 406)
        Me.Txt_Total_Qty.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Total_Qty.Name = "Txt_Total_Qty"
        Me.Txt_Total_Qty.ReadOnly = True
        Me.Txt_Total_Qty.Size = New System.Drawing.Size(66, 30)
        Me.Txt_Total_Qty.TabIndex = 76
        Me.Txt_Total_Qty.Text = "0"
        Me.Txt_Total_Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Qty
        '
        Me.Txt_Qty.BackColor = System.Drawing.Color.White
        Me.Txt_Qty.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Qty.Location = New System.Drawing.Point(500, 146)
        Me.Txt_Qty.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Qty.Multiline = True
        Me.Txt_Qty.Name = "Txt_Qty"
        Me.Txt_Qty.Size = New System.Drawing.Size(62, 31)
        Me.Txt_Qty.TabIndex = 74
        Me.Txt_Qty.Text = "1"
        Me.Txt_Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl14.Location = New System.Drawing.Point(506, 123)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(59, 23)
        Me.LabelControl14.TabIndex = 73
        Me.LabelControl14.Text = "จำนวน "
        '
        'Btn_OK
        '
        Me.Btn_OK.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_OK.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_OK.Appearance.Options.UseFont = True
        Me.Btn_OK.Appearance.Options.UseForeColor = True
        Me.Btn_OK.Image = CType(resources.GetObject("Btn_OK.Image"), System.Drawing.Image)
        Me.Btn_OK.Location = New System.Drawing.Point(1079, 150)
        Me.Btn_OK.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_OK.Name = "Btn_OK"
        Me.Btn_OK.Size = New System.Drawing.Size(75, 28)
        Me.Btn_OK.TabIndex = 68
        Me.Btn_OK.Text = "ตกลง"
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.ListView2)
        Me.GroupControl5.Location = New System.Drawing.Point(13, 186)
        Me.GroupControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(1205, 217)
        Me.GroupControl5.TabIndex = 63
        Me.GroupControl5.Text = "รายการ/รายละเอียด"
        '
        'CheckButton2
        '
        Me.CheckButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton2.Appearance.Options.UseFont = True
        Me.CheckButton2.Appearance.Options.UseForeColor = True
        Me.CheckButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton2.Image = CType(resources.GetObject("CheckButton2.Image"), System.Drawing.Image)
        Me.CheckButton2.Location = New System.Drawing.Point(607, 32)
        Me.CheckButton2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton2.Name = "CheckButton2"
        Me.CheckButton2.Size = New System.Drawing.Size(72, 30)
        Me.CheckButton2.TabIndex = 62
        Me.CheckButton2.Text = "Reset"
        '
        'Lbl_Type
        '
        Me.Lbl_Type.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Type.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Type.Location = New System.Drawing.Point(15, 126)
        Me.Lbl_Type.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Type.Name = "Lbl_Type"
        Me.Lbl_Type.Size = New System.Drawing.Size(58, 29)
        Me.Lbl_Type.TabIndex = 61
        Me.Lbl_Type.Text = "Type"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl7.Location = New System.Drawing.Point(15, 159)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(89, 21)
        Me.LabelControl7.TabIndex = 60
        Me.LabelControl7.Text = "กำลังบันทึก.."
        '
        'Txt_Bills
        '
        Me.Txt_Bills.Enabled = False
        Me.Txt_Bills.Location = New System.Drawing.Point(111, 33)
        Me.Txt_Bills.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Bills.Name = "Txt_Bills"
        Me.Txt_Bills.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Txt_Bills.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Bills.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Txt_Bills.Properties.Appearance.Options.UseBackColor = True
        Me.Txt_Bills.Properties.Appearance.Options.UseFont = True
        Me.Txt_Bills.Properties.Appearance.Options.UseForeColor = True
        Me.Txt_Bills.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_Bills.Size = New System.Drawing.Size(210, 30)
        Me.Txt_Bills.TabIndex = 59
        Me.Txt_Bills.ToolTip = "สร้างบิลขายจากใบเสนอราคา"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(41, 39)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(70, 21)
        Me.LabelControl6.TabIndex = 58
        Me.LabelControl6.Text = "เลขที่บิล :"
        '
        'Combo_Remark
        '
        Me.Combo_Remark.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Remark.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Remark.BackColor = System.Drawing.Color.White
        Me.Combo_Remark.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combo_Remark.ForeColor = System.Drawing.Color.Black
        Me.Combo_Remark.FormattingEnabled = True
        Me.Combo_Remark.Location = New System.Drawing.Point(696, 146)
        Me.Combo_Remark.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_Remark.Name = "Combo_Remark"
        Me.Combo_Remark.Size = New System.Drawing.Size(375, 32)
        Me.Combo_Remark.TabIndex = 56
        Me.Combo_Remark.Tag = ""
        Me.Combo_Remark.Text = "-"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl5.Location = New System.Drawing.Point(828, 123)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(163, 23)
        Me.LabelControl5.TabIndex = 55
        Me.LabelControl5.Text = "หมายเหตุของรายการ"
        '
        'Txt_Money
        '
        Me.Txt_Money.BackColor = System.Drawing.Color.White
        Me.Txt_Money.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Money.Location = New System.Drawing.Point(573, 146)
        Me.Txt_Money.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Money.Multiline = True
        Me.Txt_Money.Name = "Txt_Money"
        Me.Txt_Money.Size = New System.Drawing.Size(114, 31)
        Me.Txt_Money.TabIndex = 54
        Me.Txt_Money.Text = "0.00"
        Me.Txt_Money.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl4.Location = New System.Drawing.Point(575, 123)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(113, 23)
        Me.LabelControl4.TabIndex = 53
        Me.LabelControl4.Text = "ยอดเงิน/หน่วย"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Location = New System.Drawing.Point(329, 39)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(41, 21)
        Me.LabelControl1.TabIndex = 52
        Me.LabelControl1.Text = "วันที่ :"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarForeColor = System.Drawing.Color.Blue
        Me.DateTimePicker1.CalendarMonthBackground = System.Drawing.Color.White
        Me.DateTimePicker1.CalendarTrailingForeColor = System.Drawing.Color.Blue
        Me.DateTimePicker1.Enabled = False
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(373, 33)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(226, 30)
        Me.DateTimePicker1.TabIndex = 51
        '
        'Combo_Detail
        '
        Me.Combo_Detail.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Detail.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Detail.BackColor = System.Drawing.Color.White
        Me.Combo_Detail.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combo_Detail.ForeColor = System.Drawing.Color.Black
        Me.Combo_Detail.FormattingEnabled = True
        Me.Combo_Detail.Location = New System.Drawing.Point(111, 146)
        Me.Combo_Detail.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_Detail.Name = "Combo_Detail"
        Me.Combo_Detail.Size = New System.Drawing.Size(349, 32)
        Me.Combo_Detail.TabIndex = 50
        Me.Combo_Detail.Tag = ""
        Me.Combo_Detail.Text = "-"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl3.Location = New System.Drawing.Point(206, 123)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(164, 23)
        Me.LabelControl3.TabIndex = 49
        Me.LabelControl3.Text = "รายการ / รายละเอียด"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl2.Location = New System.Drawing.Point(30, 80)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(76, 23)
        Me.LabelControl2.TabIndex = 48
        Me.LabelControl2.Text = "ชื่อบัญชี :"
        '
        'Combo_BK_Name
        '
        Me.Combo_BK_Name.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_BK_Name.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_BK_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_BK_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combo_BK_Name.ForeColor = System.Drawing.Color.Black
        Me.Combo_BK_Name.FormattingEnabled = True
        Me.Combo_BK_Name.Location = New System.Drawing.Point(111, 76)
        Me.Combo_BK_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_BK_Name.Name = "Combo_BK_Name"
        Me.Combo_BK_Name.Size = New System.Drawing.Size(349, 32)
        Me.Combo_BK_Name.TabIndex = 46
        Me.Combo_BK_Name.Tag = ""
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.GroupControl2)
        Me.PanelControl3.Controls.Add(Me.PanelControl5)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1510, 464)
        Me.PanelControl3.TabIndex = 0
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.GroupControl4)
        Me.PanelControl5.Controls.Add(Me.GroupControl1)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl5.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(272, 460)
        Me.PanelControl5.TabIndex = 90
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.Btn_Print_Report_Date)
        Me.GroupControl4.Controls.Add(Me.Btn_Export_Excell)
        Me.GroupControl4.Controls.Add(Me.Btn_Print_Preview)
        Me.GroupControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl4.Location = New System.Drawing.Point(2, 241)
        Me.GroupControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(268, 220)
        Me.GroupControl4.TabIndex = 2
        Me.GroupControl4.Text = "ฟังชันส่วนเสริม"
        '
        'Btn_Print_Report_Date
        '
        Me.Btn_Print_Report_Date.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Print_Report_Date.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Print_Report_Date.Appearance.Options.UseFont = True
        Me.Btn_Print_Report_Date.Appearance.Options.UseForeColor = True
        Me.Btn_Print_Report_Date.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Print_Report_Date.Image = CType(resources.GetObject("Btn_Print_Report_Date.Image"), System.Drawing.Image)
        Me.Btn_Print_Report_Date.Location = New System.Drawing.Point(6, 156)
        Me.Btn_Print_Report_Date.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Print_Report_Date.Name = "Btn_Print_Report_Date"
        Me.Btn_Print_Report_Date.Size = New System.Drawing.Size(251, 44)
        Me.Btn_Print_Report_Date.TabIndex = 69
        Me.Btn_Print_Report_Date.Text = "Print พิมพ์รายงานตามวันที่"
        '
        'Btn_Export_Excell
        '
        Me.Btn_Export_Excell.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Btn_Export_Excell.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Export_Excell.Appearance.Options.UseFont = True
        Me.Btn_Export_Excell.Appearance.Options.UseForeColor = True
        Me.Btn_Export_Excell.Image = CType(resources.GetObject("Btn_Export_Excell.Image"), System.Drawing.Image)
        Me.Btn_Export_Excell.Location = New System.Drawing.Point(7, 37)
        Me.Btn_Export_Excell.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Export_Excell.Name = "Btn_Export_Excell"
        Me.Btn_Export_Excell.Size = New System.Drawing.Size(251, 44)
        Me.Btn_Export_Excell.TabIndex = 89
        Me.Btn_Export_Excell.Text = "โอนเงินระหว่างบัญชี"
        '
        'Btn_Print_Preview
        '
        Me.Btn_Print_Preview.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Print_Preview.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Print_Preview.Appearance.Options.UseFont = True
        Me.Btn_Print_Preview.Appearance.Options.UseForeColor = True
        Me.Btn_Print_Preview.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Print_Preview.Image = CType(resources.GetObject("Btn_Print_Preview.Image"), System.Drawing.Image)
        Me.Btn_Print_Preview.Location = New System.Drawing.Point(6, 96)
        Me.Btn_Print_Preview.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Print_Preview.Name = "Btn_Print_Preview"
        Me.Btn_Print_Preview.Size = New System.Drawing.Size(250, 44)
        Me.Btn_Print_Preview.TabIndex = 66
        Me.Btn_Print_Preview.Text = "Print ใบสำคัญ รับ - จ่าย"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Btn_Pay_M)
        Me.GroupControl1.Controls.Add(Me.Btn_RCV_M)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(268, 239)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "เลือกการบันทึกข้อมูล"
        '
        'Btn_Pay_M
        '
        Me.Btn_Pay_M.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Pay_M.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Pay_M.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Btn_Pay_M.Appearance.Options.UseFont = True
        Me.Btn_Pay_M.Appearance.Options.UseForeColor = True
        Me.Btn_Pay_M.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Pay_M.Image = CType(resources.GetObject("Btn_Pay_M.Image"), System.Drawing.Image)
        Me.Btn_Pay_M.Location = New System.Drawing.Point(7, 138)
        Me.Btn_Pay_M.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Pay_M.Name = "Btn_Pay_M"
        Me.Btn_Pay_M.Size = New System.Drawing.Size(252, 81)
        Me.Btn_Pay_M.TabIndex = 59
        Me.Btn_Pay_M.Text = "บันทึกรายจ่าย"
        '
        'Btn_RCV_M
        '
        Me.Btn_RCV_M.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_RCV_M.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_RCV_M.Appearance.ForeColor = System.Drawing.Color.Green
        Me.Btn_RCV_M.Appearance.Options.UseFont = True
        Me.Btn_RCV_M.Appearance.Options.UseForeColor = True
        Me.Btn_RCV_M.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_RCV_M.Enabled = False
        Me.Btn_RCV_M.Image = CType(resources.GetObject("Btn_RCV_M.Image"), System.Drawing.Image)
        Me.Btn_RCV_M.Location = New System.Drawing.Point(7, 38)
        Me.Btn_RCV_M.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_RCV_M.Name = "Btn_RCV_M"
        Me.Btn_RCV_M.Size = New System.Drawing.Size(252, 84)
        Me.Btn_RCV_M.TabIndex = 58
        Me.Btn_RCV_M.Text = "บันทึกรายรับ"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.PanelControl3)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1514, 466)
        Me.PanelControl1.TabIndex = 3
        '
        'frm_insert_Mouney
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1514, 837)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.PanelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_insert_Mouney"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "บันทึกรายรับ - รายจ่าย"
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ContextMenuStrip_Export.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.Txt_Bills.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
