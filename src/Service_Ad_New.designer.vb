Partial Class Service_Ad_New
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txt_Bil_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Cus_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Cus_Add As TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Cus_Name As TextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents btn_Sen_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_Del_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_Selec_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Txt_Prd_IMEI_Serieal As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Prd_Name_Model As ComboBox
    Friend WithEvents Txt_Prd_Type As ComboBox
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Prd_Bran As ComboBox
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Prd_Color As ComboBox
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Prd_Stock As ComboBox
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Prd_Remark As ComboBox
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_EM_Name As ComboBox
    Friend WithEvents ListView1 As ListView
    Friend WithEvents ColumnHeader0 As ColumnHeader
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ContextMenuStrip1_Ad_Picture As ContextMenuStrip
    Friend WithEvents Btn_Open_CamCapture As ToolStripMenuItem
    Friend WithEvents Btn_Open_FileLocation As ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents ContextMenuStrip1_Delete_List As ContextMenuStrip
    Friend WithEvents Btn_Add_List As ToolStripMenuItem
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker1_Bil As DateTimePicker
    Friend WithEvents Btn_Delete_List As ToolStripMenuItem
    Friend WithEvents Btn_Exit As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Btn_Save As DevExpress.XtraEditors.DropDownButton
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txt_Bil_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Cus_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Cus_Add = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Cus_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btn_Sen_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Del_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Selec_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.Txt_Prd_IMEI_Serieal = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_Name_Model = New System.Windows.Forms.ComboBox()
        Me.Txt_Prd_Type = New System.Windows.Forms.ComboBox()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_Bran = New System.Windows.Forms.ComboBox()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_Color = New System.Windows.Forms.ComboBox()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_Stock = New System.Windows.Forms.ComboBox()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_Remark = New System.Windows.Forms.ComboBox()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_EM_Name = New System.Windows.Forms.ComboBox()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader0 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip1_Ad_Picture = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Open_CamCapture = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Open_FileLocation = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ContextMenuStrip1_Delete_List = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Add_List = New System.Windows.Forms.ToolStripMenuItem()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker1_Bil = New System.Windows.Forms.DateTimePicker()
        Me.Btn_Delete_List = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Exit = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Save = New DevExpress.XtraEditors.DropDownButton()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Txt_Cost_Not_permiss = New System.Windows.Forms.TextBox()
        Me.ColumnMenu = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.ColumnTypeList = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPrdID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnDetailList = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnTotalPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip2_Save_Print = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Print_Job = New System.Windows.Forms.ToolStripMenuItem()
        Me.BtnSearch = New DevExpress.XtraEditors.DropDownButton()
        Me.ContextMenuStrip1_Scan_Card = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Scan_Card = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Txt_Reaction = New System.Windows.Forms.ComboBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Btn_Ad_List = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Price = New System.Windows.Forms.TextBox()
        Me.Txt_Cost = New System.Windows.Forms.TextBox()
        Me.Txt_Qty = New System.Windows.Forms.TextBox()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Search_List = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker2_Recive_Prd = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Total_Price_Vat_Next = New System.Windows.Forms.TextBox()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Vat = New System.Windows.Forms.TextBox()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Total_Price_Next = New System.Windows.Forms.TextBox()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Discount = New System.Windows.Forms.TextBox()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Total_Price = New System.Windows.Forms.TextBox()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker3_End_Waranty = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Qty_Day_Waranty = New System.Windows.Forms.ComboBox()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Status_Waranty = New System.Windows.Forms.ComboBox()
        Me.Txt_Type_Vat = New System.Windows.Forms.ComboBox()
        Me.Btn_Quation = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Receipte = New System.Windows.Forms.ToolStripMenuItem()
        Me.Txt_Bil_Remark = New System.Windows.Forms.ComboBox()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Status_Bil = New System.Windows.Forms.ComboBox()
        Me.Btn_Save_Update = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Detail_List = New System.Windows.Forms.TextBox()
        Me.Txt_Prd_ID_List_Sub = New System.Windows.Forms.TextBox()
        Me.Txt_Type_List = New System.Windows.Forms.TextBox()
        Me.Txt_Unlog_phone = New System.Windows.Forms.TextBox()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.SplashScreenManager1 = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, GetType(frm_Wait_corser), True, True)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.SuspendLayout()
        Me.GroupControl1.Controls.Add(Me.txt_Bil_ID)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.txt_Cus_ID)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.Txt_Cus_Add)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.txt_Cus_Name)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.GroupBox1)
        Me.GroupControl1.Location = New System.Drawing.Point(8, 8)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1180, 470)
        Me.GroupControl1.Text = "GroupControl1"
        Me.txt_Bil_ID.Location = New System.Drawing.Point(8, 28)
        Me.txt_Bil_ID.Name = "txt_Bil_ID"
        Me.txt_Bil_ID.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl2.Location = New System.Drawing.Point(164, 28)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl2.Text = "LabelControl2"
        Me.txt_Cus_ID.Location = New System.Drawing.Point(300, 28)
        Me.txt_Cus_ID.Name = "txt_Cus_ID"
        Me.txt_Cus_ID.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl3.Location = New System.Drawing.Point(456, 28)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl3.Text = "LabelControl3"
        Me.Txt_Cus_Add.Location = New System.Drawing.Point(592, 28)
        Me.Txt_Cus_Add.Name = "Txt_Cus_Add"
        Me.Txt_Cus_Add.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl1.Location = New System.Drawing.Point(748, 28)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl1.Text = "LabelControl1"
        Me.txt_Cus_Name.Location = New System.Drawing.Point(884, 28)
        Me.txt_Cus_Name.Name = "txt_Cus_Name"
        Me.txt_Cus_Name.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl4.Location = New System.Drawing.Point(1040, 28)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl4.Text = "LabelControl4"
        Me.GroupBox1.Controls.Add(Me.btn_Sen_Pic)
        Me.GroupBox1.Controls.Add(Me.btn_Del_Pic)
        Me.GroupBox1.Controls.Add(Me.btn_Selec_Pic)
        Me.GroupBox1.Controls.Add(Me.GroupControl2)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 58)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1062, 404)
        Me.GroupBox1.Text = "GroupBox1"
        Me.btn_Sen_Pic.Location = New System.Drawing.Point(8, 28)
        Me.btn_Sen_Pic.Name = "btn_Sen_Pic"
        Me.btn_Sen_Pic.Size = New System.Drawing.Size(110, 30)
        Me.btn_Sen_Pic.Text = "ส่งรูปออก"
        Me.btn_Del_Pic.Location = New System.Drawing.Point(124, 28)
        Me.btn_Del_Pic.Name = "btn_Del_Pic"
        Me.btn_Del_Pic.Size = New System.Drawing.Size(110, 30)
        Me.btn_Del_Pic.Text = "ลบออก"
        Me.btn_Selec_Pic.Location = New System.Drawing.Point(240, 28)
        Me.btn_Selec_Pic.Name = "btn_Selec_Pic"
        Me.btn_Selec_Pic.Size = New System.Drawing.Size(110, 30)
        Me.btn_Selec_Pic.Text = "เลือกรูป"
        Me.GroupControl2.Controls.Add(Me.Txt_Prd_IMEI_Serieal)
        Me.GroupControl2.Controls.Add(Me.LabelControl8)
        Me.GroupControl2.Controls.Add(Me.LabelControl9)
        Me.GroupControl2.Controls.Add(Me.Txt_Prd_Name_Model)
        Me.GroupControl2.Controls.Add(Me.Txt_Prd_Type)
        Me.GroupControl2.Controls.Add(Me.LabelControl10)
        Me.GroupControl2.Controls.Add(Me.Txt_Prd_Bran)
        Me.GroupControl2.Controls.Add(Me.LabelControl12)
        Me.GroupControl2.Controls.Add(Me.Txt_Prd_Color)
        Me.GroupControl2.Controls.Add(Me.LabelControl11)
        Me.GroupControl2.Controls.Add(Me.Txt_Prd_Stock)
        Me.GroupControl2.Controls.Add(Me.LabelControl13)
        Me.GroupControl2.Controls.Add(Me.Txt_Prd_Remark)
        Me.GroupControl2.Controls.Add(Me.LabelControl23)
        Me.GroupControl2.Controls.Add(Me.GroupControl3)
        Me.GroupControl2.Location = New System.Drawing.Point(8, 64)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(1044, 332)
        Me.GroupControl2.Text = "GroupControl2"
        Me.Txt_Prd_IMEI_Serieal.Location = New System.Drawing.Point(8, 28)
        Me.Txt_Prd_IMEI_Serieal.Name = "Txt_Prd_IMEI_Serieal"
        Me.Txt_Prd_IMEI_Serieal.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl8.Location = New System.Drawing.Point(164, 28)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl8.Text = "LabelControl8"
        Me.LabelControl9.Location = New System.Drawing.Point(300, 28)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl9.Text = "LabelControl9"
        Me.Txt_Prd_Name_Model.Location = New System.Drawing.Point(436, 28)
        Me.Txt_Prd_Name_Model.Name = "Txt_Prd_Name_Model"
        Me.Txt_Prd_Name_Model.Size = New System.Drawing.Size(150, 24)
        Me.Txt_Prd_Type.Location = New System.Drawing.Point(592, 28)
        Me.Txt_Prd_Type.Name = "Txt_Prd_Type"
        Me.Txt_Prd_Type.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl10.Location = New System.Drawing.Point(748, 28)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl10.Text = "LabelControl10"
        Me.Txt_Prd_Bran.Location = New System.Drawing.Point(884, 28)
        Me.Txt_Prd_Bran.Name = "Txt_Prd_Bran"
        Me.Txt_Prd_Bran.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl12.Location = New System.Drawing.Point(8, 58)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl12.Text = "LabelControl12"
        Me.Txt_Prd_Color.Location = New System.Drawing.Point(144, 58)
        Me.Txt_Prd_Color.Name = "Txt_Prd_Color"
        Me.Txt_Prd_Color.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl11.Location = New System.Drawing.Point(300, 58)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl11.Text = "LabelControl11"
        Me.Txt_Prd_Stock.Location = New System.Drawing.Point(436, 58)
        Me.Txt_Prd_Stock.Name = "Txt_Prd_Stock"
        Me.Txt_Prd_Stock.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl13.Location = New System.Drawing.Point(592, 58)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl13.Text = "LabelControl13"
        Me.Txt_Prd_Remark.Location = New System.Drawing.Point(728, 58)
        Me.Txt_Prd_Remark.Name = "Txt_Prd_Remark"
        Me.Txt_Prd_Remark.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl23.Location = New System.Drawing.Point(884, 58)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl23.Text = "LabelControl23"
        Me.GroupControl3.Controls.Add(Me.DataGridView1)
        Me.GroupControl3.Location = New System.Drawing.Point(8, 88)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(658, 236)
        Me.GroupControl3.Text = "GroupControl3"
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnMenu, Me.ColumnTypeList, Me.ColumnPrdID, Me.ColumnDetailList, Me.ColumnQty, Me.ColumnCost, Me.ColumnPrice, Me.ColumnTotalPrice})
        Me.DataGridView1.Location = New System.Drawing.Point(8, 28)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(640, 200)
        Me.DataGridView1.AllowUserToAddRows = False
        Me.PanelControl1.Controls.Add(Me.LabelControl24)
        Me.PanelControl1.Controls.Add(Me.Txt_EM_Name)
        Me.PanelControl1.Controls.Add(Me.ListView1)
        Me.PanelControl1.Controls.Add(Me.PictureBox1)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Controls.Add(Me.DateTimePicker1_Bil)
        Me.PanelControl1.Controls.Add(Me.Btn_Exit)
        Me.PanelControl1.Controls.Add(Me.CheckButton1)
        Me.PanelControl1.Controls.Add(Me.Btn_Save)
        Me.PanelControl1.Controls.Add(Me.ComboBox3)
        Me.PanelControl1.Controls.Add(Me.Txt_Cost_Not_permiss)
        Me.PanelControl1.Controls.Add(Me.BtnSearch)
        Me.PanelControl1.Controls.Add(Me.Txt_Reaction)
        Me.PanelControl1.Controls.Add(Me.LabelControl6)
        Me.PanelControl1.Location = New System.Drawing.Point(8, 484)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1100, 282)
        Me.LabelControl24.Location = New System.Drawing.Point(8, 8)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl24.Text = "LabelControl24"
        Me.Txt_EM_Name.Location = New System.Drawing.Point(144, 8)
        Me.Txt_EM_Name.Name = "Txt_EM_Name"
        Me.Txt_EM_Name.Size = New System.Drawing.Size(150, 24)
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader0, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader5})
        Me.ListView1.FullRowSelect = True
        Me.ListView1.View = System.Windows.Forms.View.Details
        Me.ListView1.Location = New System.Drawing.Point(300, 8)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(640, 200)
        Me.ListView1.ContextMenuStrip = Me.ContextMenuStrip1_Delete_List
        Me.ColumnHeader0.Text = "ColumnHeader0"
        Me.ColumnHeader0.Width = 100
        Me.ColumnHeader1.Text = "ColumnHeader1"
        Me.ColumnHeader1.Width = 100
        Me.ContextMenuStrip1_Ad_Picture.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Open_CamCapture, Me.Btn_Open_FileLocation})
        Me.ContextMenuStrip1_Ad_Picture.Name = "ContextMenuStrip1_Ad_Picture"
        Me.Btn_Open_CamCapture.Name = "Btn_Open_CamCapture"
        Me.Btn_Open_CamCapture.Text = "1. Cam Capture กล้องเวปแคม"
        Me.Btn_Open_FileLocation.Name = "Btn_Open_FileLocation"
        Me.Btn_Open_FileLocation.Text = "2. File Location เลือกไฟล์ภาพ"
        Me.PictureBox1.Location = New System.Drawing.Point(946, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 100)
        Me.PictureBox1.ContextMenuStrip = Me.ContextMenuStrip1_Ad_Picture
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ContextMenuStrip1_Delete_List.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Add_List, Me.Btn_Delete_List})
        Me.ContextMenuStrip1_Delete_List.Name = "ContextMenuStrip1_Delete_List"
        Me.Btn_Add_List.Name = "Btn_Add_List"
        Me.Btn_Add_List.Text = "Add List"
        Me.LabelControl5.Location = New System.Drawing.Point(8, 214)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl5.Text = "LabelControl5"
        Me.DateTimePicker1_Bil.Location = New System.Drawing.Point(144, 214)
        Me.DateTimePicker1_Bil.Name = "DateTimePicker1_Bil"
        Me.DateTimePicker1_Bil.Size = New System.Drawing.Size(150, 24)
        Me.Btn_Delete_List.Name = "Btn_Delete_List"
        Me.Btn_Delete_List.Text = "Delete List"
        Me.Btn_Exit.Location = New System.Drawing.Point(300, 214)
        Me.Btn_Exit.Name = "Btn_Exit"
        Me.Btn_Exit.Size = New System.Drawing.Size(110, 30)
        Me.Btn_Exit.Text = "ออกจากหน้านี้"
        Me.CheckButton1.Location = New System.Drawing.Point(416, 214)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(110, 30)
        Me.CheckButton1.Text = "CheckButton1"
        Me.Btn_Save.Location = New System.Drawing.Point(532, 214)
        Me.Btn_Save.Name = "Btn_Save"
        Me.Btn_Save.Size = New System.Drawing.Size(120, 30)
        Me.Btn_Save.Text = "Save"
        Me.ComboBox3.Items.AddRange(New Object() {"JPEG", "PNG"})
        Me.ComboBox3.Location = New System.Drawing.Point(658, 214)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(150, 24)
        Me.Txt_Cost_Not_permiss.Location = New System.Drawing.Point(814, 214)
        Me.Txt_Cost_Not_permiss.Name = "Txt_Cost_Not_permiss"
        Me.Txt_Cost_Not_permiss.Size = New System.Drawing.Size(150, 24)
        Me.ColumnMenu.HeaderText = "Menu"
        Me.ColumnMenu.Name = "ColumnMenu"
        Me.ColumnTypeList.HeaderText = "TypeList"
        Me.ColumnTypeList.Name = "ColumnTypeList"
        Me.ColumnPrdID.HeaderText = "PrdID"
        Me.ColumnPrdID.Name = "ColumnPrdID"
        Me.ColumnDetailList.HeaderText = "DetailList"
        Me.ColumnDetailList.Name = "ColumnDetailList"
        Me.ColumnQty.HeaderText = "Qty"
        Me.ColumnQty.Name = "ColumnQty"
        Me.ColumnCost.HeaderText = "Cost"
        Me.ColumnCost.Name = "ColumnCost"
        Me.ColumnPrice.HeaderText = "Price"
        Me.ColumnPrice.Name = "ColumnPrice"
        Me.ColumnTotalPrice.HeaderText = "TotalPrice"
        Me.ColumnTotalPrice.Name = "ColumnTotalPrice"
        Me.ContextMenuStrip2_Save_Print.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Print_Job})
        Me.ContextMenuStrip2_Save_Print.Name = "ContextMenuStrip2_Save_Print"
        Me.Btn_Print_Job.Name = "Btn_Print_Job"
        Me.Btn_Print_Job.Text = "Print Job"
        Me.BtnSearch.Location = New System.Drawing.Point(970, 214)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(120, 30)
        Me.BtnSearch.Text = "ค้นหา"
        Me.ContextMenuStrip1_Scan_Card.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Scan_Card, Me.Btn_Quation, Me.Btn_Receipte, Me.Btn_Save_Update})
        Me.ContextMenuStrip1_Scan_Card.Name = "ContextMenuStrip1_Scan_Card"
        Me.Btn_Scan_Card.Name = "Btn_Scan_Card"
        Me.Btn_Scan_Card.Text = "Smart Card ค้นหาตามเลขบัตรประชาชน"
        Me.ColumnHeader2.Text = "ColumnHeader2"
        Me.ColumnHeader2.Width = 100
        Me.ColumnHeader3.Text = "ColumnHeader3"
        Me.ColumnHeader3.Width = 100
        Me.ColumnHeader4.Text = "ColumnHeader4"
        Me.ColumnHeader4.Width = 100
        Me.Txt_Reaction.Location = New System.Drawing.Point(8, 250)
        Me.Txt_Reaction.Name = "Txt_Reaction"
        Me.Txt_Reaction.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl6.Location = New System.Drawing.Point(164, 250)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl6.Text = "LabelControl6"
        Me.PanelControl2.Controls.Add(Me.Btn_Ad_List)
        Me.PanelControl2.Controls.Add(Me.LabelControl18)
        Me.PanelControl2.Controls.Add(Me.LabelControl17)
        Me.PanelControl2.Controls.Add(Me.LabelControl16)
        Me.PanelControl2.Controls.Add(Me.Txt_Price)
        Me.PanelControl2.Controls.Add(Me.Txt_Cost)
        Me.PanelControl2.Controls.Add(Me.Txt_Qty)
        Me.PanelControl2.Controls.Add(Me.LabelControl15)
        Me.PanelControl2.Controls.Add(Me.LabelControl14)
        Me.PanelControl2.Controls.Add(Me.Btn_Search_List)
        Me.PanelControl2.Controls.Add(Me.LabelControl19)
        Me.PanelControl2.Controls.Add(Me.DateTimePicker2_Recive_Prd)
        Me.PanelControl2.Controls.Add(Me.LabelControl26)
        Me.PanelControl2.Controls.Add(Me.Txt_Total_Price_Vat_Next)
        Me.PanelControl2.Controls.Add(Me.LabelControl25)
        Me.PanelControl2.Controls.Add(Me.Txt_Vat)
        Me.PanelControl2.Controls.Add(Me.LabelControl22)
        Me.PanelControl2.Controls.Add(Me.Txt_Total_Price_Next)
        Me.PanelControl2.Controls.Add(Me.LabelControl21)
        Me.PanelControl2.Controls.Add(Me.Txt_Discount)
        Me.PanelControl2.Controls.Add(Me.LabelControl20)
        Me.PanelControl2.Controls.Add(Me.Txt_Total_Price)
        Me.PanelControl2.Controls.Add(Me.LabelControl30)
        Me.PanelControl2.Controls.Add(Me.DateTimePicker3_End_Waranty)
        Me.PanelControl2.Controls.Add(Me.LabelControl29)
        Me.PanelControl2.Controls.Add(Me.Txt_Qty_Day_Waranty)
        Me.PanelControl2.Controls.Add(Me.LabelControl28)
        Me.PanelControl2.Controls.Add(Me.LabelControl27)
        Me.PanelControl2.Controls.Add(Me.Txt_Status_Waranty)
        Me.PanelControl2.Controls.Add(Me.Txt_Type_Vat)
        Me.PanelControl2.Controls.Add(Me.Txt_Bil_Remark)
        Me.PanelControl2.Controls.Add(Me.LabelControl31)
        Me.PanelControl2.Controls.Add(Me.LabelControl32)
        Me.PanelControl2.Controls.Add(Me.Txt_Status_Bil)
        Me.PanelControl2.Controls.Add(Me.LabelControl33)
        Me.PanelControl2.Controls.Add(Me.Txt_Detail_List)
        Me.PanelControl2.Controls.Add(Me.Txt_Prd_ID_List_Sub)
        Me.PanelControl2.Controls.Add(Me.Txt_Type_List)
        Me.PanelControl2.Controls.Add(Me.Txt_Unlog_phone)
        Me.PanelControl2.Controls.Add(Me.LabelControl34)
        Me.PanelControl2.Location = New System.Drawing.Point(8, 772)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1180, 198)
        Me.ColumnHeader6.Text = "ColumnHeader6"
        Me.ColumnHeader6.Width = 100
        Me.Btn_Ad_List.Location = New System.Drawing.Point(8, 8)
        Me.Btn_Ad_List.Name = "Btn_Ad_List"
        Me.Btn_Ad_List.Size = New System.Drawing.Size(110, 30)
        Me.Btn_Ad_List.Text = "Ad List"
        Me.LabelControl18.Location = New System.Drawing.Point(124, 8)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl18.Text = "LabelControl18"
        Me.LabelControl17.Location = New System.Drawing.Point(260, 8)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl17.Text = "LabelControl17"
        Me.LabelControl16.Location = New System.Drawing.Point(396, 8)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl16.Text = "LabelControl16"
        Me.Txt_Price.Location = New System.Drawing.Point(532, 8)
        Me.Txt_Price.Name = "Txt_Price"
        Me.Txt_Price.Size = New System.Drawing.Size(150, 24)
        Me.Txt_Cost.Location = New System.Drawing.Point(688, 8)
        Me.Txt_Cost.Name = "Txt_Cost"
        Me.Txt_Cost.Size = New System.Drawing.Size(150, 24)
        Me.Txt_Qty.Location = New System.Drawing.Point(844, 8)
        Me.Txt_Qty.Name = "Txt_Qty"
        Me.Txt_Qty.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl15.Location = New System.Drawing.Point(1000, 8)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl15.Text = "LabelControl15"
        Me.LabelControl14.Location = New System.Drawing.Point(8, 44)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl14.Text = "LabelControl14"
        Me.Btn_Search_List.Location = New System.Drawing.Point(144, 44)
        Me.Btn_Search_List.Name = "Btn_Search_List"
        Me.Btn_Search_List.Size = New System.Drawing.Size(110, 30)
        Me.Btn_Search_List.Text = "Search List"
        Me.LabelControl19.Location = New System.Drawing.Point(260, 44)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl19.Text = "LabelControl19"
        Me.DateTimePicker2_Recive_Prd.Location = New System.Drawing.Point(396, 44)
        Me.DateTimePicker2_Recive_Prd.Name = "DateTimePicker2_Recive_Prd"
        Me.DateTimePicker2_Recive_Prd.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl26.Location = New System.Drawing.Point(552, 44)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl26.Text = "LabelControl26"
        Me.Txt_Total_Price_Vat_Next.Location = New System.Drawing.Point(688, 44)
        Me.Txt_Total_Price_Vat_Next.Name = "Txt_Total_Price_Vat_Next"
        Me.Txt_Total_Price_Vat_Next.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl25.Location = New System.Drawing.Point(844, 44)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl25.Text = "LabelControl25"
        Me.Txt_Vat.Location = New System.Drawing.Point(980, 44)
        Me.Txt_Vat.Name = "Txt_Vat"
        Me.Txt_Vat.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl22.Location = New System.Drawing.Point(8, 80)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl22.Text = "LabelControl22"
        Me.Txt_Total_Price_Next.Location = New System.Drawing.Point(144, 80)
        Me.Txt_Total_Price_Next.Name = "Txt_Total_Price_Next"
        Me.Txt_Total_Price_Next.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl21.Location = New System.Drawing.Point(300, 80)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl21.Text = "LabelControl21"
        Me.Txt_Discount.Location = New System.Drawing.Point(436, 80)
        Me.Txt_Discount.Name = "Txt_Discount"
        Me.Txt_Discount.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl20.Location = New System.Drawing.Point(592, 80)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl20.Text = "LabelControl20"
        Me.Txt_Total_Price.Location = New System.Drawing.Point(728, 80)
        Me.Txt_Total_Price.Name = "Txt_Total_Price"
        Me.Txt_Total_Price.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl30.Location = New System.Drawing.Point(884, 80)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl30.Text = "LabelControl30"
        Me.DateTimePicker3_End_Waranty.Location = New System.Drawing.Point(1020, 80)
        Me.DateTimePicker3_End_Waranty.Name = "DateTimePicker3_End_Waranty"
        Me.DateTimePicker3_End_Waranty.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl29.Location = New System.Drawing.Point(8, 110)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl29.Text = "LabelControl29"
        Me.Txt_Qty_Day_Waranty.Location = New System.Drawing.Point(144, 110)
        Me.Txt_Qty_Day_Waranty.Name = "Txt_Qty_Day_Waranty"
        Me.Txt_Qty_Day_Waranty.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl28.Location = New System.Drawing.Point(300, 110)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl28.Text = "LabelControl28"
        Me.LabelControl27.Location = New System.Drawing.Point(436, 110)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl27.Text = "LabelControl27"
        Me.Txt_Status_Waranty.Location = New System.Drawing.Point(572, 110)
        Me.Txt_Status_Waranty.Name = "Txt_Status_Waranty"
        Me.Txt_Status_Waranty.Size = New System.Drawing.Size(150, 24)
        Me.Txt_Type_Vat.Location = New System.Drawing.Point(728, 110)
        Me.Txt_Type_Vat.Name = "Txt_Type_Vat"
        Me.Txt_Type_Vat.Size = New System.Drawing.Size(150, 24)
        Me.Btn_Quation.Name = "Btn_Quation"
        Me.Btn_Quation.Text = "Quation"
        Me.Btn_Receipte.Name = "Btn_Receipte"
        Me.Btn_Receipte.Text = "Receipte"
        Me.Txt_Bil_Remark.Location = New System.Drawing.Point(884, 110)
        Me.Txt_Bil_Remark.Name = "Txt_Bil_Remark"
        Me.Txt_Bil_Remark.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl31.Location = New System.Drawing.Point(1040, 110)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl31.Text = "LabelControl31"
        Me.LabelControl32.Location = New System.Drawing.Point(8, 140)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl32.Text = "LabelControl32"
        Me.Txt_Status_Bil.Location = New System.Drawing.Point(144, 140)
        Me.Txt_Status_Bil.Name = "Txt_Status_Bil"
        Me.Txt_Status_Bil.Size = New System.Drawing.Size(150, 24)
        Me.Btn_Save_Update.Name = "Btn_Save_Update"
        Me.Btn_Save_Update.Text = "2. อัพเดตข้อมูลสัญญา"
        Me.ColumnHeader7.Text = "ColumnHeader7"
        Me.ColumnHeader7.Width = 100
        Me.LabelControl33.Location = New System.Drawing.Point(300, 140)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl33.Text = "LabelControl33"
        Me.Txt_Detail_List.Location = New System.Drawing.Point(436, 140)
        Me.Txt_Detail_List.Name = "Txt_Detail_List"
        Me.Txt_Detail_List.Size = New System.Drawing.Size(150, 24)
        Me.Txt_Prd_ID_List_Sub.Location = New System.Drawing.Point(592, 140)
        Me.Txt_Prd_ID_List_Sub.Name = "Txt_Prd_ID_List_Sub"
        Me.Txt_Prd_ID_List_Sub.Size = New System.Drawing.Size(150, 24)
        Me.Txt_Type_List.Location = New System.Drawing.Point(748, 140)
        Me.Txt_Type_List.Name = "Txt_Type_List"
        Me.Txt_Type_List.Size = New System.Drawing.Size(150, 24)
        Me.Txt_Unlog_phone.Location = New System.Drawing.Point(904, 140)
        Me.Txt_Unlog_phone.Name = "Txt_Unlog_phone"
        Me.Txt_Unlog_phone.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl34.Location = New System.Drawing.Point(8, 170)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl34.Text = "LabelControl34"
        Me.ColumnHeader5.Text = "ColumnHeader5"
        Me.ColumnHeader5.Width = 100
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1198, 760)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Name = "Service_Ad_New"
        Me.Text = "Service_Ad_New"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
