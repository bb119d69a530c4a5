<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Sum_Listdetail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Sum_Listdetail))
        Me.ColumnHeader25 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader26 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader27 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader28 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader23 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip1 = CType(New System.Windows.Forms.ContextMenuStrip(Me.components), System.Windows.Forms.ContextMenuStrip)
        Me.PicToolStripMenuItem = CType(New System.Windows.Forms.ToolStripMenuItem(), System.Windows.Forms.ToolStripMenuItem)
        Me.Edit_Items_ToolStripMenuItem = CType(New System.Windows.Forms.ToolStripMenuItem(), System.Windows.Forms.ToolStripMenuItem)
        Me.Delete_Item = CType(New System.Windows.Forms.ToolStripMenuItem(), System.Windows.Forms.ToolStripMenuItem)
        Me.ContextMenuStrip2 = CType(New System.Windows.Forms.ContextMenuStrip(Me.components), System.Windows.Forms.ContextMenuStrip)
        Me.Show_Pic_Full = CType(New System.Windows.Forms.ToolStripMenuItem(), System.Windows.Forms.ToolStripMenuItem)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ImageList1 = CType(New System.Windows.Forms.ImageList(Me.components), System.Windows.Forms.ImageList)
        Me.ListView1 = CType(New System.Windows.Forms.ListView(), System.Windows.Forms.ListView)
        Me.ListView_Pic = CType(New System.Windows.Forms.ListView(), System.Windows.Forms.ListView)
        Me.LabelControl12 = CType(New DevExpress.XtraEditors.LabelControl(), DevExpress.XtraEditors.LabelControl)
        Me.PanelControl4 = CType(New DevExpress.XtraEditors.PanelControl(), DevExpress.XtraEditors.PanelControl)
        Me.Txt_Total_Pay_M = CType(New System.Windows.Forms.TextBox(), System.Windows.Forms.TextBox)
        Me.LabelControl10 = CType(New DevExpress.XtraEditors.LabelControl(), DevExpress.XtraEditors.LabelControl)
        Me.Txt_Total_Money = CType(New System.Windows.Forms.TextBox(), System.Windows.Forms.TextBox)
        Me.Txt_Total_RCV_M = CType(New System.Windows.Forms.TextBox(), System.Windows.Forms.TextBox)
        Me.LabelControl11 = CType(New DevExpress.XtraEditors.LabelControl(), DevExpress.XtraEditors.LabelControl)
        Me.Group_Pic = CType(New DevExpress.XtraEditors.GroupControl(), DevExpress.XtraEditors.GroupControl)
        Me.Combo_Book_Name_Search = CType(New System.Windows.Forms.ComboBox(), System.Windows.Forms.ComboBox)
        Me.LabelControl2 = CType(New DevExpress.XtraEditors.LabelControl(), DevExpress.XtraEditors.LabelControl)
        Me.CheckButton2 = CType(New DevExpress.XtraEditors.CheckButton(), DevExpress.XtraEditors.CheckButton)
        Me.Label1 = CType(New System.Windows.Forms.Label(), System.Windows.Forms.Label)
        Me.DateTimePicker1 = CType(New System.Windows.Forms.DateTimePicker(), System.Windows.Forms.DateTimePicker)
        Me.DateTimePicker2 = CType(New System.Windows.Forms.DateTimePicker(), System.Windows.Forms.DateTimePicker)
        Me.Label6 = CType(New System.Windows.Forms.Label(), System.Windows.Forms.Label)
        Me.CheckButton1 = CType(New DevExpress.XtraEditors.CheckButton(), DevExpress.XtraEditors.CheckButton)
        Me.LabelControl8 = CType(New DevExpress.XtraEditors.LabelControl(), DevExpress.XtraEditors.LabelControl)
        Me.LabelControl9 = CType(New DevExpress.XtraEditors.LabelControl(), DevExpress.XtraEditors.LabelControl)
        Me.Combo_Type = CType(New System.Windows.Forms.ComboBox(), System.Windows.Forms.ComboBox)
        Me.txt_Search = CType(New System.Windows.Forms.TextBox(), System.Windows.Forms.TextBox)
        Me.Chk_Show_Pic = CType(New DevExpress.XtraEditors.CheckEdit(), DevExpress.XtraEditors.CheckEdit)
        Me.PanelControl1 = CType(New DevExpress.XtraEditors.PanelControl(), DevExpress.XtraEditors.PanelControl)
        Me.Lbl_Book_Name = CType(New DevExpress.XtraEditors.LabelControl(), DevExpress.XtraEditors.LabelControl)
        Me.Lbl_Book_ID = CType(New DevExpress.XtraEditors.LabelControl(), DevExpress.XtraEditors.LabelControl)
        Me.Btn_Search_Book = CType(New DevExpress.XtraEditors.DropDownButton(), DevExpress.XtraEditors.DropDownButton)
        Me.ContextMenuStrip3 = CType(New System.Windows.Forms.ContextMenuStrip(Me.components), System.Windows.Forms.ContextMenuStrip)
        Me.ToolStripMenuItem1 = CType(New System.Windows.Forms.ToolStripMenuItem(), System.Windows.Forms.ToolStripMenuItem)
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.Group_Pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_Pic.SuspendLayout()
        CType(Me.Chk_Show_Pic.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.ContextMenuStrip3.SuspendLayout()
        Me.SuspendLayout()
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.Text = "วันที่"
        Me.ColumnHeader25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader25.Width = 110
        '
        'ColumnHeader26
        '
        Me.ColumnHeader26.Text = "เลขที่ใบงาน"
        Me.ColumnHeader26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader26.Width = 160
        '
        'ColumnHeader27
        '
        Me.ColumnHeader27.Text = "ชื่อสมุดบัญชี"
        Me.ColumnHeader27.Width = 180
        '
        'ColumnHeader28
        '
        Me.ColumnHeader28.Text = "ชนิดของรายการ"
        Me.ColumnHeader28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader28.Width = 100
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "รายการ / รายละเอียด"
        Me.ColumnHeader1.Width = 300
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "จำนวน"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "เงินรับ/หน่วย"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 90
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "เงินจ่าย/หน่วย"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 90
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "*"
        Me.ColumnHeader23.Width = 30
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "รวมยอดเงินรับ"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader6.Width = 110
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "   หมายเหตุ"
        Me.ColumnHeader8.Width = 500
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "ผู้รับ"
        Me.ColumnHeader9.Width = 100
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "ผู้จ่าย"
        Me.ColumnHeader10.Width = 100
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PicToolStripMenuItem, Me.Edit_Items_ToolStripMenuItem, Me.Delete_Item})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(201, 166)
        '
        'PicToolStripMenuItem
        '
        Me.PicToolStripMenuItem.ForeColor = System.Drawing.Color.Blue
        Me.PicToolStripMenuItem.Image = CType(resources.GetObject("PicToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PicToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PicToolStripMenuItem.Name = "PicToolStripMenuItem"
        Me.PicToolStripMenuItem.Size = New System.Drawing.Size(200, 54)
        Me.PicToolStripMenuItem.Text = "Pic จัดการรูปภาพ"
        '
        'Edit_Items_ToolStripMenuItem
        '
        Me.Edit_Items_ToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Edit_Items_ToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.Edit_Items_ToolStripMenuItem.Image = CType(resources.GetObject("Edit_Items_ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.Edit_Items_ToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Edit_Items_ToolStripMenuItem.Name = "Edit_Items_ToolStripMenuItem"
        Me.Edit_Items_ToolStripMenuItem.Size = New System.Drawing.Size(200, 54)
        Me.Edit_Items_ToolStripMenuItem.Text = "Edit แก้ไขรายการ"
        '
        'Delete_Item
        '
        Me.Delete_Item.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Delete_Item.ForeColor = System.Drawing.Color.Red
        Me.Delete_Item.Image = CType(resources.GetObject("Delete_Item.Image"), System.Drawing.Image)
        Me.Delete_Item.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Delete_Item.Name = "Delete_Item"
        Me.Delete_Item.Size = New System.Drawing.Size(200, 54)
        Me.Delete_Item.Text = "Delete ลบรายการ"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Show_Pic_Full})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(213, 58)
        '
        'Show_Pic_Full
        '
        Me.Show_Pic_Full.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Show_Pic_Full.ForeColor = System.Drawing.Color.Blue
        Me.Show_Pic_Full.Image = CType(resources.GetObject("Show_Pic_Full.Image"), System.Drawing.Image)
        Me.Show_Pic_Full.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Show_Pic_Full.Name = "Show_Pic_Full"
        Me.Show_Pic_Full.Size = New System.Drawing.Size(212, 54)
        Me.Show_Pic_Full.Text = "Full pic แสดงรูปภาพ"
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "รวมยอดเงินจ่าย"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader7.Width = 110
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(100, 100)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'ListView1
        '
        Me.ListView1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader23, Me.ColumnHeader25, Me.ColumnHeader26, Me.ColumnHeader27, Me.ColumnHeader28, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10})
        Me.ListView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(0, 67)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(869, 364)
        Me.ListView1.TabIndex = 28
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ListView_Pic
        '
        Me.ListView_Pic.AllowDrop = True
        Me.ListView_Pic.ContextMenuStrip = Me.ContextMenuStrip2
        Me.ListView_Pic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListView_Pic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView_Pic.LargeImageList = Me.ImageList1
        Me.ListView_Pic.Location = New System.Drawing.Point(2, 21)
        Me.ListView_Pic.Name = "ListView_Pic"
        Me.ListView_Pic.Size = New System.Drawing.Size(438, 341)
        Me.ListView_Pic.TabIndex = 29
        Me.ListView_Pic.UseCompatibleStateImageBehavior = False
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl12.Location = New System.Drawing.Point(913, 28)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(66, 16)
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
        Me.PanelControl4.Location = New System.Drawing.Point(0, 431)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(1311, 48)
        Me.PanelControl4.TabIndex = 27
        '
        'Txt_Total_Pay_M
        '
        Me.Txt_Total_Pay_M.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Pay_M.ForeColor = System.Drawing.Color.Red
        Me.Txt_Total_Pay_M.Location = New System.Drawing.Point(1015, 2)
        Me.Txt_Total_Pay_M.Name = "Txt_Total_Pay_M"
        Me.Txt_Total_Pay_M.Size = New System.Drawing.Size(140, 26)
        Me.Txt_Total_Pay_M.TabIndex = 20
        Me.Txt_Total_Pay_M.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl10.Location = New System.Drawing.Point(1052, 28)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl10.TabIndex = 19
        Me.LabelControl10.Text = "รวม รายจ่าย"
        '
        'Txt_Total_Money
        '
        Me.Txt_Total_Money.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_Money.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Total_Money.Location = New System.Drawing.Point(1158, 2)
        Me.Txt_Total_Money.Name = "Txt_Total_Money"
        Me.Txt_Total_Money.Size = New System.Drawing.Size(148, 26)
        Me.Txt_Total_Money.TabIndex = 18
        Me.Txt_Total_Money.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Total_RCV_M
        '
        Me.Txt_Total_RCV_M.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Total_RCV_M.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Txt_Total_RCV_M.Location = New System.Drawing.Point(873, 2)
        Me.Txt_Total_RCV_M.Name = "Txt_Total_RCV_M"
        Me.Txt_Total_RCV_M.Size = New System.Drawing.Size(139, 26)
        Me.Txt_Total_RCV_M.TabIndex = 17
        Me.Txt_Total_RCV_M.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl11.Location = New System.Drawing.Point(1178, 28)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(114, 16)
        Me.LabelControl11.TabIndex = 16
        Me.LabelControl11.Text = "รวมยอดเงินคงเหลือ"
        '
        'Group_Pic
        '
        Me.Group_Pic.Controls.Add(Me.ListView_Pic)
        Me.Group_Pic.Dock = System.Windows.Forms.DockStyle.Right
        Me.Group_Pic.Location = New System.Drawing.Point(869, 67)
        Me.Group_Pic.Name = "Group_Pic"
        Me.Group_Pic.Size = New System.Drawing.Size(442, 364)
        Me.Group_Pic.TabIndex = 30
        Me.Group_Pic.Text = "แสดงรูปภาพที่ได้บันทึก"
        '
        'Combo_Book_Name_Search
        '
        Me.Combo_Book_Name_Search.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Book_Name_Search.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Book_Name_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_Book_Name_Search.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combo_Book_Name_Search.ForeColor = System.Drawing.Color.Black
        Me.Combo_Book_Name_Search.FormattingEnabled = True
        Me.Combo_Book_Name_Search.Location = New System.Drawing.Point(308, 38)
        Me.Combo_Book_Name_Search.Name = "Combo_Book_Name_Search"
        Me.Combo_Book_Name_Search.Size = New System.Drawing.Size(267, 24)
        Me.Combo_Book_Name_Search.TabIndex = 64
        Me.Combo_Book_Name_Search.Tag = ""
        Me.Combo_Book_Name_Search.Text = "สมุดบัญชีทั้งหมด"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl2.Location = New System.Drawing.Point(251, 41)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(51, 16)
        Me.LabelControl2.TabIndex = 65
        Me.LabelControl2.Text = "สมุดบัญชี"
        '
        'CheckButton2
        '
        Me.CheckButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton2.Appearance.Options.UseFont = True
        Me.CheckButton2.Appearance.Options.UseForeColor = True
        Me.CheckButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton2.Image = CType(resources.GetObject("CheckButton2.Image"), System.Drawing.Image)
        Me.CheckButton2.Location = New System.Drawing.Point(933, 40)
        Me.CheckButton2.Name = "CheckButton2"
        Me.CheckButton2.Size = New System.Drawing.Size(81, 22)
        Me.CheckButton2.TabIndex = 66
        Me.CheckButton2.Text = "Reset"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(41, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 16)
        Me.Label1.TabIndex = 67
        Me.Label1.Text = "จากวันที่"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(90, 7)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(154, 22)
        Me.DateTimePicker1.TabIndex = 68
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker2.CalendarMonthBackground = System.Drawing.Color.White
        Me.DateTimePicker2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(308, 7)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(154, 22)
        Me.DateTimePicker2.TabIndex = 69
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(253, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 16)
        Me.Label6.TabIndex = 70
        Me.Label6.Text = "ถึงวันที่"
        '
        'CheckButton1
        '
        Me.CheckButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton1.Appearance.Options.UseFont = True
        Me.CheckButton1.Appearance.Options.UseForeColor = True
        Me.CheckButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton1.Image = CType(resources.GetObject("CheckButton1.Image"), System.Drawing.Image)
        Me.CheckButton1.Location = New System.Drawing.Point(855, 40)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(60, 22)
        Me.CheckButton1.TabIndex = 74
        Me.CheckButton1.Text = "ค้นหา"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl8.Location = New System.Drawing.Point(639, 44)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(30, 16)
        Me.LabelControl8.TabIndex = 72
        Me.LabelControl8.Text = "ค้นหา"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl9.Location = New System.Drawing.Point(60, 41)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(24, 16)
        Me.LabelControl9.TabIndex = 75
        Me.LabelControl9.Text = "ชนิด"
        '
        'Combo_Type
        '
        Me.Combo_Type.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Type.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Type.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_Type.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combo_Type.ForeColor = System.Drawing.Color.Black
        Me.Combo_Type.FormattingEnabled = True
        Me.Combo_Type.Location = New System.Drawing.Point(90, 38)
        Me.Combo_Type.Name = "Combo_Type"
        Me.Combo_Type.Size = New System.Drawing.Size(154, 24)
        Me.Combo_Type.TabIndex = 76
        Me.Combo_Type.Text = "ทั้งหมด"
        '
        'txt_Search
        '
        Me.txt_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_Search.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Search.ForeColor = System.Drawing.Color.Gray
        Me.txt_Search.Location = New System.Drawing.Point(675, 40)
        Me.txt_Search.Name = "txt_Search"
        Me.txt_Search.Size = New System.Drawing.Size(175, 23)
        Me.txt_Search.TabIndex = 71
        Me.txt_Search.Text = "รายการ / หมายเหตุ"
        Me.txt_Search.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Chk_Show_Pic
        '
        Me.Chk_Show_Pic.Location = New System.Drawing.Point(477, 7)
        Me.Chk_Show_Pic.Name = "Chk_Show_Pic"
        Me.Chk_Show_Pic.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Show_Pic.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Chk_Show_Pic.Properties.Appearance.Options.UseFont = True
        Me.Chk_Show_Pic.Properties.Appearance.Options.UseForeColor = True
        Me.Chk_Show_Pic.Properties.Caption = "เปิดแสดงโชว์ข้อมูลรูปภาพ"
        Me.Chk_Show_Pic.Size = New System.Drawing.Size(203, 21)
        Me.Chk_Show_Pic.TabIndex = 78
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Lbl_Book_Name)
        Me.PanelControl1.Controls.Add(Me.Lbl_Book_ID)
        Me.PanelControl1.Controls.Add(Me.Btn_Search_Book)
        Me.PanelControl1.Controls.Add(Me.Chk_Show_Pic)
        Me.PanelControl1.Controls.Add(Me.txt_Search)
        Me.PanelControl1.Controls.Add(Me.Combo_Type)
        Me.PanelControl1.Controls.Add(Me.LabelControl9)
        Me.PanelControl1.Controls.Add(Me.LabelControl8)
        Me.PanelControl1.Controls.Add(Me.CheckButton1)
        Me.PanelControl1.Controls.Add(Me.Label6)
        Me.PanelControl1.Controls.Add(Me.DateTimePicker2)
        Me.PanelControl1.Controls.Add(Me.DateTimePicker1)
        Me.PanelControl1.Controls.Add(Me.Label1)
        Me.PanelControl1.Controls.Add(Me.CheckButton2)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.Combo_Book_Name_Search)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1311, 67)
        Me.PanelControl1.TabIndex = 26
        '
        'Lbl_Book_Name
        '
        Me.Lbl_Book_Name.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Book_Name.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Book_Name.Location = New System.Drawing.Point(883, 8)
        Me.Lbl_Book_Name.Name = "Lbl_Book_Name"
        Me.Lbl_Book_Name.Size = New System.Drawing.Size(5, 16)
        Me.Lbl_Book_Name.TabIndex = 105
        Me.Lbl_Book_Name.Text = "-"
        '
        'Lbl_Book_ID
        '
        Me.Lbl_Book_ID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Book_ID.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Book_ID.Location = New System.Drawing.Point(747, 8)
        Me.Lbl_Book_ID.Name = "Lbl_Book_ID"
        Me.Lbl_Book_ID.Size = New System.Drawing.Size(5, 16)
        Me.Lbl_Book_ID.TabIndex = 104
        Me.Lbl_Book_ID.Text = "-"
        '
        'Btn_Search_Book
        '
        Me.Btn_Search_Book.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.Btn_Search_Book.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Search_Book.Appearance.Options.UseFont = True
        Me.Btn_Search_Book.Appearance.Options.UseForeColor = True
        Me.Btn_Search_Book.Image = CType(resources.GetObject("Btn_Search_Book.Image"), System.Drawing.Image)
        Me.Btn_Search_Book.Location = New System.Drawing.Point(581, 40)
        Me.Btn_Search_Book.Name = "Btn_Search_Book"
        Me.Btn_Search_Book.Size = New System.Drawing.Size(44, 21)
        Me.Btn_Search_Book.TabIndex = 103
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(239, 26)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.Color.Blue
        Me.ToolStripMenuItem1.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(238, 22)
        Me.ToolStripMenuItem1.Text = "เปิดหน้าต่างบันทึกรายรับ-รายจ่าย"
        '
        'frm_Sum_Listdetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1311, 479)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.Group_Pic)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.PanelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_Sum_Listdetail"
        Me.Text = "ตรวจสอบและค้นหารรายการ หรือผลรวมรายการ"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.Group_Pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group_Pic.ResumeLayout(False)
        CType(Me.Chk_Show_Pic.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Show_Pic_Full As ToolStripMenuItem
    Friend WithEvents ColumnHeader25 As ColumnHeader
    Friend WithEvents ColumnHeader26 As ColumnHeader
    Friend WithEvents ColumnHeader27 As ColumnHeader
    Friend WithEvents ColumnHeader28 As ColumnHeader
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents ColumnHeader23 As ColumnHeader
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents ColumnHeader8 As ColumnHeader
    Friend WithEvents ColumnHeader9 As ColumnHeader
    Friend WithEvents ColumnHeader10 As ColumnHeader
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents PicToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Edit_Items_ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Delete_Item As ToolStripMenuItem
    Friend WithEvents ContextMenuStrip2 As ContextMenuStrip
    Friend WithEvents ColumnHeader7 As ColumnHeader
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents ListView1 As ListView
    Friend WithEvents ListView_Pic As ListView
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Txt_Total_Pay_M As TextBox
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Total_Money As TextBox
    Friend WithEvents Txt_Total_RCV_M As TextBox
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Group_Pic As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Combo_Book_Name_Search As ComboBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CheckButton2 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Label1 As Label
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents Label6 As Label
    Friend WithEvents CheckButton1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Type As ComboBox
    Friend WithEvents txt_Search As TextBox
    Friend WithEvents Chk_Show_Pic As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Btn_Search_Book As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents Lbl_Book_Name As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Book_ID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ContextMenuStrip3 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
End Class
