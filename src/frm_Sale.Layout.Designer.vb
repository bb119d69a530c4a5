Partial Class frm_Sale
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Sale))
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Search = New System.Windows.Forms.TextBox()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader21 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader22 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader23 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader24 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader25 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader26 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader27 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader28 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader29 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader30 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader31 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStrip_Reprint = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip_RECEIPET = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip_Return_Status = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip_Return_Bill = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Canceled_Bill = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Canceled = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Show_Canceled = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Return_CanceledTO_New = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Delete_Sale_Bill_Cancled = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Export_To_Excel = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        Me.GroupControl2_Serial = New DevExpress.XtraEditors.GroupControl()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader32 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.txt_Cus_New_ID = New System.Windows.Forms.TextBox()
        Me.Txt_search_Serial = New System.Windows.Forms.TextBox()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_search_Serial = New DevExpress.XtraEditors.CheckButton()
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Check_data_Cus_id = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Reset_Chang_insert_Name = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_OPen_new_Cusid = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Delet_Bil_ID = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Delete_ALL = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Status = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBox_Username = New System.Windows.Forms.ComboBox()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Chk_SN_Show = New DevExpress.XtraEditors.CheckEdit()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Btn_Search = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GroupControl2_Serial, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2_Serial.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        Me.ContextMenuStrip3.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Chk_SN_Show.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(559, 50)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(30, 16)
        Me.LabelControl1.TabIndex = 8
        Me.LabelControl1.Text = "ค้นหา"
        '
        'txt_Search
        '
        Me.txt_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_Search.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Search.ForeColor = System.Drawing.Color.Gray
        Me.txt_Search.Location = New System.Drawing.Point(598, 46)
        Me.txt_Search.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txt_Search.Name = "txt_Search"
        Me.txt_Search.Size = New System.Drawing.Size(260, 25)
        Me.txt_Search.TabIndex = 7
        Me.txt_Search.Text = "เลขที่บิล/ชื่อลูกค้า เบอร์โทรศัพท์"
        Me.txt_Search.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "ภาษีมูลค่าเพิ่ม 7 %"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 180
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "ราคาก่อนภาษี"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 180
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "ส่วนลด(บาท)"
        Me.ColumnHeader14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader14.Width = 120
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "รวมราคาขาย"
        Me.ColumnHeader13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader13.Width = 120
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "รวมจำนวน"
        Me.ColumnHeader12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader12.Width = 100
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "ชื่อลูกค้า"
        Me.ColumnHeader11.Width = 220
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "รหัสบัตรลูกค้า"
        Me.ColumnHeader10.Width = 140
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "เลขที่ขาย"
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader9.Width = 200
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "วันที่เปิดบิลขาย"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader8.Width = 139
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
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader15, Me.ColumnHeader21, Me.ColumnHeader22, Me.ColumnHeader23, Me.ColumnHeader24, Me.ColumnHeader25, Me.ColumnHeader26, Me.ColumnHeader27, Me.ColumnHeader28, Me.ColumnHeader29, Me.ColumnHeader30, Me.ColumnHeader31})
        Me.ListView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(2, 23)
        Me.ListView1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(806, 501)
        Me.ListView1.TabIndex = 0
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "ราคารวมภาษีมูลค่าเพิ่ม"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader4.Width = 180
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "สถานะบิล"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader5.Width = 160
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "ชำระเงินสด"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader6.Width = 120
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "ชำระเครดิต"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader7.Width = 120
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "เงินทอน"
        Me.ColumnHeader15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader15.Width = 120
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Text = "รอบกำหนดวันชำระ"
        Me.ColumnHeader21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader21.Width = 160
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Text = "เบอร์โทรศรัพท์ติดต่อ"
        Me.ColumnHeader22.Width = 160
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "วันที่ออกใบเสร็จรับเงิน(ชำระ)"
        Me.ColumnHeader23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader23.Width = 220
        '
        'ColumnHeader24
        '
        Me.ColumnHeader24.Text = "ส่วนลดรายการ/บาท"
        Me.ColumnHeader24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader24.Width = 160
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.Text = "ส่วนลดท้ายบิล/บาท"
        Me.ColumnHeader25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader25.Width = 160
        '
        'ColumnHeader26
        '
        Me.ColumnHeader26.Text = "Username"
        Me.ColumnHeader26.Width = 100
        '
        'ColumnHeader27
        '
        Me.ColumnHeader27.Text = "เงินค้างชำระ"
        Me.ColumnHeader27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader27.Width = 120
        '
        'ColumnHeader28
        '
        Me.ColumnHeader28.Text = "เลขที่ใบสั่งชื้อ"
        Me.ColumnHeader28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader28.Width = 160
        '
        'ColumnHeader29
        '
        Me.ColumnHeader29.Text = "วันที่ใบสั่งชื้อ"
        Me.ColumnHeader29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader29.Width = 160
        '
        'ColumnHeader30
        '
        Me.ColumnHeader30.Text = "ได้รับแต้ม"
        Me.ColumnHeader30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader30.Width = 100
        '
        'ColumnHeader31
        '
        Me.ColumnHeader31.Text = "ใช้แต้มไปแล้ว"
        Me.ColumnHeader31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader31.Width = 100
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStrip_Reprint, Me.ToolStrip_RECEIPET, Me.ToolStrip_Return_Status, Me.ToolStrip_Return_Bill, Me.Btn_Canceled_Bill, Me.Btn_Delete_Sale_Bill_Cancled, Me.Btn_Export_To_Excel})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(416, 270)
        '
        'ToolStrip_Reprint
        '
        Me.ToolStrip_Reprint.Font = New System.Drawing.Font("Segoe UI", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip_Reprint.ForeColor = System.Drawing.Color.Blue
        Me.ToolStrip_Reprint.Image = CType(resources.GetObject("ToolStrip_Reprint.Image"), System.Drawing.Image)
        Me.ToolStrip_Reprint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip_Reprint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStrip_Reprint.Name = "ToolStrip_Reprint"
        Me.ToolStrip_Reprint.Size = New System.Drawing.Size(415, 38)
        Me.ToolStrip_Reprint.Text = "1. พิมพ์ เอกสาร"
        '
        'ToolStrip_RECEIPET
        '
        Me.ToolStrip_RECEIPET.Font = New System.Drawing.Font("Segoe UI", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip_RECEIPET.ForeColor = System.Drawing.Color.Red
        Me.ToolStrip_RECEIPET.Image = CType(resources.GetObject("ToolStrip_RECEIPET.Image"), System.Drawing.Image)
        Me.ToolStrip_RECEIPET.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStrip_RECEIPET.Name = "ToolStrip_RECEIPET"
        Me.ToolStrip_RECEIPET.Size = New System.Drawing.Size(415, 38)
        Me.ToolStrip_RECEIPET.Text = "2. ออกใบเสร็จรับเงิน RECEIPET"
        '
        'ToolStrip_Return_Status
        '
        Me.ToolStrip_Return_Status.Font = New System.Drawing.Font("Segoe UI", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip_Return_Status.ForeColor = System.Drawing.Color.Red
        Me.ToolStrip_Return_Status.Image = CType(resources.GetObject("ToolStrip_Return_Status.Image"), System.Drawing.Image)
        Me.ToolStrip_Return_Status.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStrip_Return_Status.Name = "ToolStrip_Return_Status"
        Me.ToolStrip_Return_Status.Size = New System.Drawing.Size(415, 38)
        Me.ToolStrip_Return_Status.Text = "3. เปลี่ยนสถานะบิลขายสินค้าเป็น RETURN"
        '
        'ToolStrip_Return_Bill
        '
        Me.ToolStrip_Return_Bill.Font = New System.Drawing.Font("Segoe UI", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip_Return_Bill.ForeColor = System.Drawing.Color.Red
        Me.ToolStrip_Return_Bill.Image = CType(resources.GetObject("ToolStrip_Return_Bill.Image"), System.Drawing.Image)
        Me.ToolStrip_Return_Bill.Name = "ToolStrip_Return_Bill"
        Me.ToolStrip_Return_Bill.Size = New System.Drawing.Size(415, 38)
        Me.ToolStrip_Return_Bill.Text = "4. Return บิลขาย คืนจำนวนสินค้า ปรับสถานะเป็น NEW"
        '
        'Btn_Canceled_Bill
        '
        Me.Btn_Canceled_Bill.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Canceled, Me.Btn_Show_Canceled, Me.Btn_Return_CanceledTO_New})
        Me.Btn_Canceled_Bill.Font = New System.Drawing.Font("Segoe UI", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Canceled_Bill.ForeColor = System.Drawing.Color.Red
        Me.Btn_Canceled_Bill.Image = CType(resources.GetObject("Btn_Canceled_Bill.Image"), System.Drawing.Image)
        Me.Btn_Canceled_Bill.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Canceled_Bill.Name = "Btn_Canceled_Bill"
        Me.Btn_Canceled_Bill.Size = New System.Drawing.Size(415, 38)
        Me.Btn_Canceled_Bill.Text = "5. Canceled การยกเลิกบิล"
        '
        'Btn_Canceled
        '
        Me.Btn_Canceled.ForeColor = System.Drawing.Color.Red
        Me.Btn_Canceled.Image = CType(resources.GetObject("Btn_Canceled.Image"), System.Drawing.Image)
        Me.Btn_Canceled.Name = "Btn_Canceled"
        Me.Btn_Canceled.Size = New System.Drawing.Size(231, 24)
        Me.Btn_Canceled.Text = "1. Canceled ยกเลิกบิลนี้"
        '
        'Btn_Show_Canceled
        '
        Me.Btn_Show_Canceled.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Show_Canceled.Image = CType(resources.GetObject("Btn_Show_Canceled.Image"), System.Drawing.Image)
        Me.Btn_Show_Canceled.Name = "Btn_Show_Canceled"
        Me.Btn_Show_Canceled.Size = New System.Drawing.Size(231, 24)
        Me.Btn_Show_Canceled.Text = "2. แสดงรายการที่ถูกยกเลิก"
        '
        'Btn_Return_CanceledTO_New
        '
        Me.Btn_Return_CanceledTO_New.ForeColor = System.Drawing.Color.Green
        Me.Btn_Return_CanceledTO_New.Image = CType(resources.GetObject("Btn_Return_CanceledTO_New.Image"), System.Drawing.Image)
        Me.Btn_Return_CanceledTO_New.Name = "Btn_Return_CanceledTO_New"
        Me.Btn_Return_CanceledTO_New.Size = New System.Drawing.Size(231, 24)
        Me.Btn_Return_CanceledTO_New.Text = "3. คืนสถานะบิลนี้เป็น New"
        '
        'Btn_Delete_Sale_Bill_Cancled
        '
        Me.Btn_Delete_Sale_Bill_Cancled.Font = New System.Drawing.Font("Segoe UI", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Delete_Sale_Bill_Cancled.ForeColor = System.Drawing.Color.Red
        Me.Btn_Delete_Sale_Bill_Cancled.Image = CType(resources.GetObject("Btn_Delete_Sale_Bill_Cancled.Image"), System.Drawing.Image)
        Me.Btn_Delete_Sale_Bill_Cancled.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Delete_Sale_Bill_Cancled.Name = "Btn_Delete_Sale_Bill_Cancled"
        Me.Btn_Delete_Sale_Bill_Cancled.Size = New System.Drawing.Size(415, 38)
        Me.Btn_Delete_Sale_Bill_Cancled.Text = "7. Delete ลบเลขบิล Cancled ออกจากระบบ (ทั้งหมด)"
        Me.Btn_Delete_Sale_Bill_Cancled.Visible = False
        '
        'Btn_Export_To_Excel
        '
        Me.Btn_Export_To_Excel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Export_To_Excel.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Export_To_Excel.Image = My.Resources.Resources.Excel_icon
        Me.Btn_Export_To_Excel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Export_To_Excel.Name = "Btn_Export_To_Excel"
        Me.Btn_Export_To_Excel.Size = New System.Drawing.Size(415, 38)
        Me.Btn_Export_To_Excel.Text = "8. Export To Excel"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.ListView1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(810, 526)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "ตารางข้อมูลรายการบิลขาย"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GroupControl1)
        Me.PanelControl2.Controls.Add(Me.SplitterControl1)
        Me.PanelControl2.Controls.Add(Me.GroupControl2_Serial)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 92)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1329, 530)
        Me.PanelControl2.TabIndex = 11
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.SplitterControl1.Location = New System.Drawing.Point(812, 2)
        Me.SplitterControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(6, 526)
        Me.SplitterControl1.TabIndex = 4
        Me.SplitterControl1.TabStop = False
        '
        'GroupControl2_Serial
        '
        Me.GroupControl2_Serial.Controls.Add(Me.ListView2)
        Me.GroupControl2_Serial.Controls.Add(Me.PanelControl4)
        Me.GroupControl2_Serial.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl2_Serial.Location = New System.Drawing.Point(818, 2)
        Me.GroupControl2_Serial.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl2_Serial.Name = "GroupControl2_Serial"
        Me.GroupControl2_Serial.Size = New System.Drawing.Size(509, 526)
        Me.GroupControl2_Serial.TabIndex = 3
        Me.GroupControl2_Serial.Text = "ตารางหมายเลข Serial ที่ขาย"
        '
        'ListView2
        '
        Me.ListView2.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader16, Me.ColumnHeader17, Me.ColumnHeader18, Me.ColumnHeader19, Me.ColumnHeader20, Me.ColumnHeader32})
        Me.ListView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView2.FullRowSelect = True
        Me.ListView2.GridLines = True
        Me.ListView2.HideSelection = False
        Me.ListView2.Location = New System.Drawing.Point(2, 78)
        Me.ListView2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(505, 446)
        Me.ListView2.TabIndex = 1
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "*"
        Me.ColumnHeader16.Width = 40
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "วันที่"
        Me.ColumnHeader17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader17.Width = 120
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "เลขที่บิลขาย"
        Me.ColumnHeader18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader18.Width = 140
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = " หมายเลขสินค้า"
        Me.ColumnHeader19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader19.Width = 140
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = " ชื่อสินค้า"
        Me.ColumnHeader20.Width = 140
        '
        'ColumnHeader32
        '
        Me.ColumnHeader32.Text = " หมายเลข Serial"
        Me.ColumnHeader32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader32.Width = 180
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.txt_Cus_New_ID)
        Me.PanelControl4.Controls.Add(Me.Txt_search_Serial)
        Me.PanelControl4.Controls.Add(Me.LabelControl16)
        Me.PanelControl4.Controls.Add(Me.Btn_search_Serial)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Location = New System.Drawing.Point(2, 23)
        Me.PanelControl4.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(505, 55)
        Me.PanelControl4.TabIndex = 2
        '
        'txt_Cus_New_ID
        '
        Me.txt_Cus_New_ID.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cus_New_ID.Location = New System.Drawing.Point(370, 18)
        Me.txt_Cus_New_ID.Margin = New System.Windows.Forms.Padding(2)
        Me.txt_Cus_New_ID.Name = "txt_Cus_New_ID"
        Me.txt_Cus_New_ID.Size = New System.Drawing.Size(42, 25)
        Me.txt_Cus_New_ID.TabIndex = 60
        Me.txt_Cus_New_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_Cus_New_ID.Visible = False
        '
        'Txt_search_Serial
        '
        Me.Txt_search_Serial.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_search_Serial.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_search_Serial.ForeColor = System.Drawing.Color.Black
        Me.Txt_search_Serial.Location = New System.Drawing.Point(106, 19)
        Me.Txt_search_Serial.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Txt_search_Serial.Name = "Txt_search_Serial"
        Me.Txt_search_Serial.Size = New System.Drawing.Size(180, 25)
        Me.Txt_search_Serial.TabIndex = 57
        Me.Txt_search_Serial.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseForeColor = True
        Me.LabelControl16.Location = New System.Drawing.Point(16, 23)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl16.TabIndex = 58
        Me.LabelControl16.Text = "ชื่อสินค้า/Serial"
        '
        'Btn_search_Serial
        '
        Me.Btn_search_Serial.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_search_Serial.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_search_Serial.Appearance.Options.UseFont = True
        Me.Btn_search_Serial.Appearance.Options.UseForeColor = True
        Me.Btn_search_Serial.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_search_Serial.ImageOptions.Image = CType(resources.GetObject("Btn_search_Serial.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_search_Serial.Location = New System.Drawing.Point(293, 17)
        Me.Btn_search_Serial.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Btn_search_Serial.Name = "Btn_search_Serial"
        Me.Btn_search_Serial.Size = New System.Drawing.Size(69, 27)
        Me.Btn_search_Serial.TabIndex = 59
        Me.Btn_search_Serial.Text = "ค้นหา"
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Check_data_Cus_id, Me.Btn_Reset_Chang_insert_Name, Me.Btn_Delet_Bil_ID})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip3"
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(475, 118)
        '
        'Btn_Check_data_Cus_id
        '
        Me.Btn_Check_data_Cus_id.Font = New System.Drawing.Font("Segoe UI", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Check_data_Cus_id.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Check_data_Cus_id.Image = CType(resources.GetObject("Btn_Check_data_Cus_id.Image"), System.Drawing.Image)
        Me.Btn_Check_data_Cus_id.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Check_data_Cus_id.Name = "Btn_Check_data_Cus_id"
        Me.Btn_Check_data_Cus_id.Size = New System.Drawing.Size(474, 38)
        Me.Btn_Check_data_Cus_id.Text = " 1. ตรวจสอบข้อมูล CusID ในเลขบิลการขาย"
        '
        'Btn_Reset_Chang_insert_Name
        '
        Me.Btn_Reset_Chang_insert_Name.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_OPen_new_Cusid})
        Me.Btn_Reset_Chang_insert_Name.Font = New System.Drawing.Font("Segoe UI", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Reset_Chang_insert_Name.ForeColor = System.Drawing.Color.Red
        Me.Btn_Reset_Chang_insert_Name.Image = CType(resources.GetObject("Btn_Reset_Chang_insert_Name.Image"), System.Drawing.Image)
        Me.Btn_Reset_Chang_insert_Name.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Reset_Chang_insert_Name.Name = "Btn_Reset_Chang_insert_Name"
        Me.Btn_Reset_Chang_insert_Name.Size = New System.Drawing.Size(474, 38)
        Me.Btn_Reset_Chang_insert_Name.Text = "2. ทำการเที่ยบข้อมูลจาก ชื่อลูกค้าที่มีแล้วเปลี่ยนรหัสลูกค้าลงบิลขาย"
        '
        'Btn_OPen_new_Cusid
        '
        Me.Btn_OPen_new_Cusid.Image = CType(resources.GetObject("Btn_OPen_new_Cusid.Image"), System.Drawing.Image)
        Me.Btn_OPen_new_Cusid.Name = "Btn_OPen_new_Cusid"
        Me.Btn_OPen_new_Cusid.Size = New System.Drawing.Size(233, 24)
        Me.Btn_OPen_new_Cusid.Text = " เปิดช่องกรอกรหัสลูกค้าเอง"
        '
        'Btn_Delet_Bil_ID
        '
        Me.Btn_Delet_Bil_ID.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Delete_ALL})
        Me.Btn_Delet_Bil_ID.Font = New System.Drawing.Font("Segoe UI", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Delet_Bil_ID.ForeColor = System.Drawing.Color.Red
        Me.Btn_Delet_Bil_ID.Image = CType(resources.GetObject("Btn_Delet_Bil_ID.Image"), System.Drawing.Image)
        Me.Btn_Delet_Bil_ID.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Delet_Bil_ID.Name = "Btn_Delet_Bil_ID"
        Me.Btn_Delet_Bil_ID.Size = New System.Drawing.Size(474, 38)
        Me.Btn_Delet_Bil_ID.Text = "3. Delete ลบบิลนี้ออกจากระบบ ทีละรายการ"
        '
        'Btn_Delete_ALL
        '
        Me.Btn_Delete_ALL.ForeColor = System.Drawing.Color.Red
        Me.Btn_Delete_ALL.Image = CType(resources.GetObject("Btn_Delete_ALL.Image"), System.Drawing.Image)
        Me.Btn_Delete_ALL.Name = "Btn_Delete_ALL"
        Me.Btn_Delete_ALL.Size = New System.Drawing.Size(310, 24)
        Me.Btn_Delete_ALL.Text = "Delete ALL ลบรายการสีแดงออกทั้งหมด"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupBox1)
        Me.PanelControl1.Controls.Add(Me.CheckButton1)
        Me.PanelControl1.Controls.Add(Me.LabelControl15)
        Me.PanelControl1.Controls.Add(Me.LabelControl14)
        Me.PanelControl1.Controls.Add(Me.TextBox1)
        Me.PanelControl1.Controls.Add(Me.TextBox2)
        Me.PanelControl1.Controls.Add(Me.LabelControl13)
        Me.PanelControl1.Controls.Add(Me.TextBox3)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1329, 92)
        Me.PanelControl1.TabIndex = 10
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBox_Status)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.LabelControl11)
        Me.GroupBox1.Controls.Add(Me.ComboBox_Username)
        Me.GroupBox1.Controls.Add(Me.LabelControl12)
        Me.GroupBox1.Controls.Add(Me.txt_Search)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.Chk_SN_Show)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Btn_Search)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Red
        Me.GroupBox1.Location = New System.Drawing.Point(136, 7)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(945, 81)
        Me.GroupBox1.TabIndex = 128
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "การกรองข้อมูล"
        '
        'ComboBox_Status
        '
        Me.ComboBox_Status.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_Status.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_Status.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_Status.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Status.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ComboBox_Status.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_Status.FormattingEnabled = True
        Me.ComboBox_Status.Location = New System.Drawing.Point(360, 48)
        Me.ComboBox_Status.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ComboBox_Status.Name = "ComboBox_Status"
        Me.ComboBox_Status.Size = New System.Drawing.Size(185, 25)
        Me.ComboBox_Status.TabIndex = 62
        Me.ComboBox_Status.Tag = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(13, 19)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 16)
        Me.Label2.TabIndex = 127
        Me.Label2.Text = "วันที่ขาย"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Location = New System.Drawing.Point(295, 51)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(52, 16)
        Me.LabelControl11.TabIndex = 63
        Me.LabelControl11.Text = "สถานะบิล"
        '
        'ComboBox_Username
        '
        Me.ComboBox_Username.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_Username.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_Username.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_Username.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ComboBox_Username.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_Username.FormattingEnabled = True
        Me.ComboBox_Username.Location = New System.Drawing.Point(83, 46)
        Me.ComboBox_Username.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ComboBox_Username.Name = "ComboBox_Username"
        Me.ComboBox_Username.Size = New System.Drawing.Size(205, 25)
        Me.ComboBox_Username.TabIndex = 60
        Me.ComboBox_Username.Tag = ""
        Me.ComboBox_Username.Text = "ทั้งหมด"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Location = New System.Drawing.Point(10, 51)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl12.TabIndex = 61
        Me.LabelControl12.Text = "ยูเชอร์ผู้ใช้"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(83, 17)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(205, 24)
        Me.DateTimePicker1.TabIndex = 46
        '
        'Chk_SN_Show
        '
        Me.Chk_SN_Show.Location = New System.Drawing.Point(594, 16)
        Me.Chk_SN_Show.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Chk_SN_Show.Name = "Chk_SN_Show"
        Me.Chk_SN_Show.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_SN_Show.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Chk_SN_Show.Properties.Appearance.Options.UseFont = True
        Me.Chk_SN_Show.Properties.Appearance.Options.UseForeColor = True
        Me.Chk_SN_Show.Properties.Caption = " แสดงเลข Serial (ตัดขาย)"
        Me.Chk_SN_Show.Size = New System.Drawing.Size(264, 20)
        Me.Chk_SN_Show.TabIndex = 52
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker2.CalendarMonthBackground = System.Drawing.Color.White
        Me.DateTimePicker2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(360, 19)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(185, 24)
        Me.DateTimePicker2.TabIndex = 47
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(302, 24)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 16)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "ถึงวันที่"
        '
        'Btn_Search
        '
        Me.Btn_Search.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Search.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Search.Appearance.Options.UseFont = True
        Me.Btn_Search.Appearance.Options.UseForeColor = True
        Me.Btn_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Search.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Me.Btn_Search.Location = New System.Drawing.Point(862, 45)
        Me.Btn_Search.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(69, 27)
        Me.Btn_Search.TabIndex = 56
        Me.Btn_Search.Text = "ค้นหา"
        '
        'CheckButton1
        '
        Me.CheckButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckButton1.Appearance.Options.UseFont = True
        Me.CheckButton1.Appearance.Options.UseForeColor = True
        Me.CheckButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton1.ImageOptions.Image = My.Resources.Resources.sale_32
        Me.CheckButton1.Location = New System.Drawing.Point(2, 18)
        Me.CheckButton1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(130, 57)
        Me.CheckButton1.TabIndex = 4
        Me.CheckButton1.Text = "+ ขาย/บริการ"
        '
        'LabelControl15
        '
        Me.LabelControl15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseForeColor = True
        Me.LabelControl15.Location = New System.Drawing.Point(1153, 59)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(165, 14)
        Me.LabelControl15.TabIndex = 95
        Me.LabelControl15.Text = " ใบแจ้งหนี้ (รอออกใบเสร็จรับเงิน)"
        '
        'LabelControl14
        '
        Me.LabelControl14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseForeColor = True
        Me.LabelControl14.Location = New System.Drawing.Point(1153, 40)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(145, 14)
        Me.LabelControl14.TabIndex = 94
        Me.LabelControl14.Text = " ใบส่งของ (รอออกใบแจ้งหนี้)"
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.BackColor = System.Drawing.Color.Green
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(1122, 26)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(30, 11)
        Me.TextBox1.TabIndex = 90
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.TextBox2.Font = New System.Drawing.Font("Tahoma", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(1122, 42)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(30, 11)
        Me.TextBox2.TabIndex = 91
        '
        'LabelControl13
        '
        Me.LabelControl13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Location = New System.Drawing.Point(1157, 24)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(63, 14)
        Me.LabelControl13.TabIndex = 93
        Me.LabelControl13.Text = "บิลที่เปิดใหม่"
        '
        'TextBox3
        '
        Me.TextBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox3.Font = New System.Drawing.Font("Tahoma", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(1122, 60)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(30, 11)
        Me.TextBox3.TabIndex = 92
        '
        'frm_Sale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1329, 622)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frm_Sale.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Name = "frm_Sale"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "บิลขายสินค้า"
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GroupControl2_Serial, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2_Serial.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        Me.ContextMenuStrip3.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Chk_SN_Show.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
