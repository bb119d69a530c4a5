<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_New_Quotation_prd
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txt_Qt_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents CheckButton1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents txt_Cus_Name As TextBox
    Friend WithEvents txt_Cus_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Lbl_Cus_Address2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Cus_Email As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Cus_Phone As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Cus_Address As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Cus_Name As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Cus_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Lbl_shp_Email As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_shp_Phone As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_shp_Address As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_shp_Name As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_shp_ID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ListView_Prd As ListView
    Friend WithEvents ColumnHeader10 As ColumnHeader
    Friend WithEvents ColumnHeader11 As ColumnHeader
    Friend WithEvents ColumnHeader12 As ColumnHeader
    Friend WithEvents ColumnHeader13 As ColumnHeader
    Friend WithEvents ColumnHeader14 As ColumnHeader
    Friend WithEvents ColumnHeader15 As ColumnHeader
    Friend WithEvents ColumnHeader9 As ColumnHeader
    Friend WithEvents ListView_prd_Pic As ListView
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Comb_grp As ComboBox
    Friend WithEvents Chk_Show_Pic As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckButton3 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents txt_Search As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As PrintPreviewDialog
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Btn_Preview As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_del As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_Del_All As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents ToolStrip_Open_Lis1 As ToolStripMenuItem
    Friend WithEvents ToolStrip_Close_Lis1 As ToolStripMenuItem
    Friend WithEvents ContextMenuStrip2 As ContextMenuStrip
    Friend WithEvents ToolStrip_Open_Lis_Prd As ToolStripMenuItem
    Friend WithEvents ToolStrip_Close_Lis_Prd As ToolStripMenuItem
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents ColumnHeader24 As ColumnHeader
    Friend WithEvents ColumnHeader25 As ColumnHeader
    Friend WithEvents XtraTabControl2 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage6 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ListView1 As ListView
    Friend WithEvents ColumnHeader35 As ColumnHeader
    Friend WithEvents ColumnHeader36 As ColumnHeader
    Friend WithEvents ColumnHeader37 As ColumnHeader
    Friend WithEvents ColumnHeader38 As ColumnHeader
    Friend WithEvents ColumnHeader39 As ColumnHeader
    Friend WithEvents ColumnHeader41 As ColumnHeader
    Friend WithEvents ColumnHeader42 As ColumnHeader
    Friend WithEvents ColumnHeader43 As ColumnHeader
    Friend WithEvents ColumnHeader44 As ColumnHeader
    Friend WithEvents ColumnHeader45 As ColumnHeader
    Friend WithEvents ColumnHeader46 As ColumnHeader
    Friend WithEvents ColumnHeader47 As ColumnHeader
    Friend WithEvents ColumnHeader48 As ColumnHeader
    Friend WithEvents ColumnHeader49 As ColumnHeader
    Friend WithEvents ColumnHeader50 As ColumnHeader
    Friend WithEvents PrintDocument4 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Chk_Credit As CheckBox
    Friend WithEvents Lbl_TaxID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ContextMenuStrip3 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents Lbl_CusTaxID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Total_Price As TextBox
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Total_DiscountNex As TextBox
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Total_Qty As TextBox
    Friend WithEvents txt_Total_SaleNex As TextBox
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Detail As ComboBox
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_Return As DevExpress.XtraEditors.CheckButton
    Friend WithEvents DataGridView1_StockPak As DataGridView
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ListView5_SN As ListView
    Friend WithEvents ColumnHeader33 As ColumnHeader
    Friend WithEvents ColumnHeader34 As ColumnHeader
    Friend WithEvents ColumnHeader51 As ColumnHeader
    Friend WithEvents ColumnHeader53 As ColumnHeader
    Friend WithEvents Btn_Search As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Lbl_shp_Address2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CheckButton5 As DevExpress.XtraEditors.CheckButton
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.txt_Qt_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        Me.txt_Cus_Name = New System.Windows.Forms.TextBox()
        Me.txt_Cus_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Lbl_Cus_Address2 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Cus_Email = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Cus_Phone = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Cus_Address = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Cus_Name = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Cus_id = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.Lbl_shp_Email = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_shp_Phone = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_shp_Address = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_shp_Name = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_shp_ID = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView_Prd = New System.Windows.Forms.ListView()
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ListView_prd_Pic = New System.Windows.Forms.ListView()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.Comb_grp = New System.Windows.Forms.ComboBox()
        Me.Chk_Show_Pic = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckButton3 = New DevExpress.XtraEditors.CheckButton()
        Me.txt_Search = New DevExpress.XtraEditors.ButtonEdit()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.Btn_Preview = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.btn_del = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Del_All = New DevExpress.XtraEditors.CheckButton()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStrip_Open_Lis1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip_Close_Lis1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStrip_Open_Lis_Prd = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip_Close_Lis_Prd = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.ColumnHeader24 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader25 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader35 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader36 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader37 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader38 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader39 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader41 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader42 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader43 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader44 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader45 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader46 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader47 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader48 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader49 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader50 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.PrintDocument4 = New System.Drawing.Printing.PrintDocument()
        Me.Chk_Credit = New System.Windows.Forms.CheckBox()
        Me.Lbl_TaxID = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Lbl_CusTaxID = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Total_Price = New System.Windows.Forms.TextBox()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Total_DiscountNex = New System.Windows.Forms.TextBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Total_Qty = New System.Windows.Forms.TextBox()
        Me.txt_Total_SaleNex = New System.Windows.Forms.TextBox()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Detail = New System.Windows.Forms.ComboBox()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Return = New DevExpress.XtraEditors.CheckButton()
        Me.DataGridView1_StockPak = New System.Windows.Forms.DataGridView()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView5_SN = New System.Windows.Forms.ListView()
        Me.ColumnHeader33 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader34 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader51 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader53 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Btn_Search = New DevExpress.XtraEditors.CheckButton()
        Me.Lbl_shp_Address2 = New DevExpress.XtraEditors.LabelControl()
        Me.CheckButton5 = New DevExpress.XtraEditors.CheckButton()
        Me.SuspendLayout()
        Me.LabelControl12.Location = New System.Drawing.Point(8, 8)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl12.Text = "LabelControl12"
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        Me.XtraTabControl1.Location = New System.Drawing.Point(8, 34)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.Size = New System.Drawing.Size(1186, 138)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Text = "XtraTabPage1"
        Me.GroupControl2.Controls.Add(Me.txt_Qt_ID)
        Me.GroupControl2.Controls.Add(Me.CheckButton1)
        Me.GroupControl2.Controls.Add(Me.txt_Cus_Name)
        Me.GroupControl2.Controls.Add(Me.txt_Cus_ID)
        Me.GroupControl2.Controls.Add(Me.LabelControl4)
        Me.GroupControl2.Controls.Add(Me.DateTimePicker1)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Location = New System.Drawing.Point(8, 8)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(1160, 92)
        Me.GroupControl2.Text = "GroupControl2"
        Me.txt_Qt_ID.Location = New System.Drawing.Point(8, 28)
        Me.txt_Qt_ID.Name = "txt_Qt_ID"
        Me.txt_Qt_ID.Size = New System.Drawing.Size(150, 24)
        Me.CheckButton1.Location = New System.Drawing.Point(164, 28)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(110, 30)
        Me.CheckButton1.Text = "CheckButton1"
        Me.txt_Cus_Name.Location = New System.Drawing.Point(280, 28)
        Me.txt_Cus_Name.Name = "txt_Cus_Name"
        Me.txt_Cus_Name.Size = New System.Drawing.Size(150, 24)
        Me.txt_Cus_ID.Location = New System.Drawing.Point(436, 28)
        Me.txt_Cus_ID.Name = "txt_Cus_ID"
        Me.txt_Cus_ID.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl4.Location = New System.Drawing.Point(592, 28)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl4.Text = "LabelControl4"
        Me.DateTimePicker1.Location = New System.Drawing.Point(728, 28)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl3.Location = New System.Drawing.Point(884, 28)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl3.Text = "LabelControl3"
        Me.LabelControl1.Location = New System.Drawing.Point(1020, 28)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl1.Text = "LabelControl1"
        Me.LabelControl2.Location = New System.Drawing.Point(8, 64)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl2.Text = "LabelControl2"
        Me.XtraTabPage2.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Text = "XtraTabPage2"
        Me.GroupControl1.Controls.Add(Me.Lbl_Cus_Address2)
        Me.GroupControl1.Controls.Add(Me.Lbl_Cus_Email)
        Me.GroupControl1.Controls.Add(Me.Lbl_Cus_Phone)
        Me.GroupControl1.Controls.Add(Me.Lbl_Cus_Address)
        Me.GroupControl1.Controls.Add(Me.Lbl_Cus_Name)
        Me.GroupControl1.Controls.Add(Me.Lbl_Cus_id)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Location = New System.Drawing.Point(8, 8)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1100, 82)
        Me.GroupControl1.Text = "GroupControl1"
        Me.Lbl_Cus_Address2.Location = New System.Drawing.Point(8, 28)
        Me.Lbl_Cus_Address2.Name = "Lbl_Cus_Address2"
        Me.Lbl_Cus_Address2.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_Cus_Address2.Text = "Cus Address2"
        Me.Lbl_Cus_Email.Location = New System.Drawing.Point(144, 28)
        Me.Lbl_Cus_Email.Name = "Lbl_Cus_Email"
        Me.Lbl_Cus_Email.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_Cus_Email.Text = "Cus Email"
        Me.Lbl_Cus_Phone.Location = New System.Drawing.Point(280, 28)
        Me.Lbl_Cus_Phone.Name = "Lbl_Cus_Phone"
        Me.Lbl_Cus_Phone.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_Cus_Phone.Text = "Cus Phone"
        Me.Lbl_Cus_Address.Location = New System.Drawing.Point(416, 28)
        Me.Lbl_Cus_Address.Name = "Lbl_Cus_Address"
        Me.Lbl_Cus_Address.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_Cus_Address.Text = "Cus Address"
        Me.Lbl_Cus_Name.Location = New System.Drawing.Point(552, 28)
        Me.Lbl_Cus_Name.Name = "Lbl_Cus_Name"
        Me.Lbl_Cus_Name.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_Cus_Name.Text = "Cus Name"
        Me.Lbl_Cus_id.Location = New System.Drawing.Point(688, 28)
        Me.Lbl_Cus_id.Name = "Lbl_Cus_id"
        Me.Lbl_Cus_id.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_Cus_id.Text = "Cus id"
        Me.LabelControl11.Location = New System.Drawing.Point(824, 28)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl11.Text = "LabelControl11"
        Me.LabelControl10.Location = New System.Drawing.Point(960, 28)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl10.Text = "LabelControl10"
        Me.LabelControl9.Location = New System.Drawing.Point(8, 54)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl9.Text = "LabelControl9"
        Me.LabelControl8.Location = New System.Drawing.Point(144, 54)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl8.Text = "LabelControl8"
        Me.LabelControl5.Location = New System.Drawing.Point(280, 54)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl5.Text = "LabelControl5"
        Me.XtraTabPage3.Controls.Add(Me.GroupControl3)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Text = "XtraTabPage3"
        Me.GroupControl3.Controls.Add(Me.Lbl_shp_Email)
        Me.GroupControl3.Controls.Add(Me.Lbl_shp_Phone)
        Me.GroupControl3.Controls.Add(Me.Lbl_shp_Address)
        Me.GroupControl3.Controls.Add(Me.Lbl_shp_Name)
        Me.GroupControl3.Controls.Add(Me.Lbl_shp_ID)
        Me.GroupControl3.Controls.Add(Me.LabelControl14)
        Me.GroupControl3.Controls.Add(Me.LabelControl15)
        Me.GroupControl3.Controls.Add(Me.LabelControl16)
        Me.GroupControl3.Controls.Add(Me.LabelControl17)
        Me.GroupControl3.Controls.Add(Me.LabelControl18)
        Me.GroupControl3.Location = New System.Drawing.Point(8, 8)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(1100, 82)
        Me.GroupControl3.Text = "GroupControl3"
        Me.Lbl_shp_Email.Location = New System.Drawing.Point(8, 28)
        Me.Lbl_shp_Email.Name = "Lbl_shp_Email"
        Me.Lbl_shp_Email.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_shp_Email.Text = "xxx"
        Me.Lbl_shp_Phone.Location = New System.Drawing.Point(144, 28)
        Me.Lbl_shp_Phone.Name = "Lbl_shp_Phone"
        Me.Lbl_shp_Phone.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_shp_Phone.Text = "xxx"
        Me.Lbl_shp_Address.Location = New System.Drawing.Point(280, 28)
        Me.Lbl_shp_Address.Name = "Lbl_shp_Address"
        Me.Lbl_shp_Address.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_shp_Address.Text = "xxx"
        Me.Lbl_shp_Name.Location = New System.Drawing.Point(416, 28)
        Me.Lbl_shp_Name.Name = "Lbl_shp_Name"
        Me.Lbl_shp_Name.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_shp_Name.Text = "xxx"
        Me.Lbl_shp_ID.Location = New System.Drawing.Point(552, 28)
        Me.Lbl_shp_ID.Name = "Lbl_shp_ID"
        Me.Lbl_shp_ID.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_shp_ID.Text = "xxx"
        Me.LabelControl14.Location = New System.Drawing.Point(688, 28)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl14.Text = "LabelControl14"
        Me.LabelControl15.Location = New System.Drawing.Point(824, 28)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl15.Text = "LabelControl15"
        Me.LabelControl16.Location = New System.Drawing.Point(960, 28)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl16.Text = "LabelControl16"
        Me.LabelControl17.Location = New System.Drawing.Point(8, 54)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl17.Text = "LabelControl17"
        Me.LabelControl18.Location = New System.Drawing.Point(144, 54)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl18.Text = "LabelControl18"
        Me.PanelControl1.Controls.Add(Me.GroupControl5)
        Me.PanelControl1.Location = New System.Drawing.Point(8, 178)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(676, 458)
        Me.GroupControl5.Controls.Add(Me.ListView_Prd)
        Me.GroupControl5.Controls.Add(Me.ListView_prd_Pic)
        Me.GroupControl5.Location = New System.Drawing.Point(8, 8)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(658, 442)
        Me.GroupControl5.Text = "GroupControl5"
        Me.ListView_Prd.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader9, New System.Windows.Forms.ColumnHeader() With {.Width = 100}, New System.Windows.Forms.ColumnHeader() With {.Width = 100}})
        Me.ListView_Prd.FullRowSelect = True
        Me.ListView_Prd.View = System.Windows.Forms.View.Details
        Me.ListView_Prd.Location = New System.Drawing.Point(8, 28)
        Me.ListView_Prd.Name = "ListView_Prd"
        Me.ListView_Prd.Size = New System.Drawing.Size(640, 200)
        Me.ListView_Prd.AllowDrop = True
        Me.ListView_Prd.ContextMenuStrip = Me.ContextMenuStrip2
        Me.ColumnHeader10.Text = "ColumnHeader10"
        Me.ColumnHeader10.Width = 100
        Me.ColumnHeader11.Text = "ColumnHeader11"
        Me.ColumnHeader11.Width = 100
        Me.ColumnHeader12.Text = "ColumnHeader12"
        Me.ColumnHeader12.Width = 100
        Me.ColumnHeader13.Text = "ColumnHeader13"
        Me.ColumnHeader13.Width = 100
        Me.ColumnHeader14.Text = "ColumnHeader14"
        Me.ColumnHeader14.Width = 100
        Me.ColumnHeader15.Text = "ColumnHeader15"
        Me.ColumnHeader15.Width = 100
        Me.ColumnHeader9.Text = "ColumnHeader9"
        Me.ColumnHeader9.Width = 100
        Me.ListView_prd_Pic.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader24, Me.ColumnHeader25})
        Me.ListView_prd_Pic.FullRowSelect = True
        Me.ListView_prd_Pic.View = System.Windows.Forms.View.Details
        Me.ListView_prd_Pic.Location = New System.Drawing.Point(8, 234)
        Me.ListView_prd_Pic.Name = "ListView_prd_Pic"
        Me.ListView_prd_Pic.Size = New System.Drawing.Size(640, 200)
        Me.ListView_prd_Pic.AllowDrop = True
        Me.ListView_prd_Pic.LargeImageList = Me.ImageList1
        Me.ListView_prd_Pic.Visible = False
        Me.ImageList1.ImageSize = New System.Drawing.Size(64, 64)
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.PanelControl4.Controls.Add(Me.GroupControl6)
        Me.PanelControl4.Location = New System.Drawing.Point(8, 642)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(604, 82)
        Me.GroupControl6.Controls.Add(Me.Comb_grp)
        Me.GroupControl6.Controls.Add(Me.Chk_Show_Pic)
        Me.GroupControl6.Controls.Add(Me.CheckButton3)
        Me.GroupControl6.Controls.Add(Me.txt_Search)
        Me.GroupControl6.Location = New System.Drawing.Point(8, 8)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(586, 66)
        Me.GroupControl6.Text = "GroupControl6"
        Me.Comb_grp.Location = New System.Drawing.Point(8, 28)
        Me.Comb_grp.Name = "Comb_grp"
        Me.Comb_grp.Size = New System.Drawing.Size(150, 24)
        Me.Chk_Show_Pic.Location = New System.Drawing.Point(164, 28)
        Me.Chk_Show_Pic.Name = "Chk_Show_Pic"
        Me.Chk_Show_Pic.Size = New System.Drawing.Size(140, 24)
        Me.Chk_Show_Pic.Properties.Caption = "Pic"
        Me.CheckButton3.Location = New System.Drawing.Point(310, 28)
        Me.CheckButton3.Name = "CheckButton3"
        Me.CheckButton3.Size = New System.Drawing.Size(110, 30)
        Me.CheckButton3.Text = "CheckButton3"
        Me.txt_Search.Location = New System.Drawing.Point(426, 28)
        Me.txt_Search.Name = "txt_Search"
        Me.txt_Search.Size = New System.Drawing.Size(150, 24)
        Me.PanelControl2.Location = New System.Drawing.Point(618, 642)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(120, 16)
        Me.PanelControl5.Controls.Add(Me.Btn_Preview)
        Me.PanelControl5.Controls.Add(Me.Btn_Save)
        Me.PanelControl5.Controls.Add(Me.btn_del)
        Me.PanelControl5.Controls.Add(Me.btn_Del_All)
        Me.PanelControl5.Location = New System.Drawing.Point(8, 730)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(476, 46)
        Me.Btn_Preview.Location = New System.Drawing.Point(8, 8)
        Me.Btn_Preview.Name = "Btn_Preview"
        Me.Btn_Preview.Size = New System.Drawing.Size(110, 30)
        Me.Btn_Preview.Text = "Preview"
        Me.Btn_Save.Location = New System.Drawing.Point(124, 8)
        Me.Btn_Save.Name = "Btn_Save"
        Me.Btn_Save.Size = New System.Drawing.Size(110, 30)
        Me.Btn_Save.Text = "Save"
        Me.btn_del.Location = New System.Drawing.Point(240, 8)
        Me.btn_del.Name = "btn_del"
        Me.btn_del.Size = New System.Drawing.Size(110, 30)
        Me.btn_del.Text = "Delete"
        Me.btn_Del_All.Location = New System.Drawing.Point(356, 8)
        Me.btn_Del_All.Name = "btn_Del_All"
        Me.btn_Del_All.Size = New System.Drawing.Size(110, 30)
        Me.btn_Del_All.Text = "Delete ALL"
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStrip_Open_Lis1, Me.ToolStrip_Close_Lis1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ToolStrip_Open_Lis1.Name = "ToolStrip_Open_Lis1"
        Me.ToolStrip_Open_Lis1.Text = "Open Lis1"
        Me.ToolStrip_Close_Lis1.Name = "ToolStrip_Close_Lis1"
        Me.ToolStrip_Close_Lis1.Text = "Close Lis1"
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStrip_Open_Lis_Prd, Me.ToolStrip_Close_Lis_Prd})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ToolStrip_Open_Lis_Prd.Name = "ToolStrip_Open_Lis_Prd"
        Me.ToolStrip_Open_Lis_Prd.Text = "Open Lis Prd"
        Me.ToolStrip_Close_Lis_Prd.Name = "ToolStrip_Close_Lis_Prd"
        Me.ToolStrip_Close_Lis_Prd.Text = "Close Lis Prd"
        Me.ColumnHeader24.Text = "ColumnHeader24"
        Me.ColumnHeader24.Width = 100
        Me.ColumnHeader25.Text = "ColumnHeader25"
        Me.ColumnHeader25.Width = 100
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage6, Me.XtraTabPage4})
        Me.XtraTabControl2.Location = New System.Drawing.Point(8, 782)
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.Size = New System.Drawing.Size(1186, 554)
        Me.XtraTabPage6.Controls.Add(Me.GroupControl11)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Text = "XtraTabPage6"
        Me.GroupControl11.Controls.Add(Me.ListView1)
        Me.GroupControl11.Controls.Add(Me.Chk_Credit)
        Me.GroupControl11.Controls.Add(Me.Lbl_TaxID)
        Me.GroupControl11.Controls.Add(Me.LabelControl28)
        Me.GroupControl11.Controls.Add(Me.Lbl_CusTaxID)
        Me.GroupControl11.Controls.Add(Me.LabelControl21)
        Me.GroupControl11.Controls.Add(Me.Txt_Total_Price)
        Me.GroupControl11.Controls.Add(Me.LabelControl22)
        Me.GroupControl11.Controls.Add(Me.Txt_Total_DiscountNex)
        Me.GroupControl11.Controls.Add(Me.LabelControl7)
        Me.GroupControl11.Controls.Add(Me.LabelControl19)
        Me.GroupControl11.Controls.Add(Me.txt_Total_Qty)
        Me.GroupControl11.Controls.Add(Me.txt_Total_SaleNex)
        Me.GroupControl11.Controls.Add(Me.LabelControl20)
        Me.GroupControl11.Controls.Add(Me.Combo_Detail)
        Me.GroupControl11.Controls.Add(Me.LabelControl24)
        Me.GroupControl11.Controls.Add(Me.Btn_Return)
        Me.GroupControl11.Controls.Add(Me.DataGridView1_StockPak)
        Me.GroupControl11.Location = New System.Drawing.Point(8, 8)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(1160, 508)
        Me.GroupControl11.Text = "GroupControl11"
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader35, Me.ColumnHeader36, Me.ColumnHeader37, Me.ColumnHeader38, Me.ColumnHeader39, Me.ColumnHeader41, Me.ColumnHeader42, Me.ColumnHeader43, Me.ColumnHeader44, Me.ColumnHeader45, Me.ColumnHeader46, Me.ColumnHeader47, Me.ColumnHeader48, Me.ColumnHeader49, Me.ColumnHeader50})
        Me.ListView1.FullRowSelect = True
        Me.ListView1.View = System.Windows.Forms.View.Details
        Me.ListView1.Location = New System.Drawing.Point(8, 28)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(640, 200)
        Me.ListView1.AllowDrop = True
        Me.ListView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ColumnHeader35.Text = "ColumnHeader35"
        Me.ColumnHeader35.Width = 100
        Me.ColumnHeader36.Text = "ColumnHeader36"
        Me.ColumnHeader36.Width = 100
        Me.ColumnHeader37.Text = "ColumnHeader37"
        Me.ColumnHeader37.Width = 100
        Me.ColumnHeader38.Text = "ColumnHeader38"
        Me.ColumnHeader38.Width = 100
        Me.ColumnHeader39.Text = "ColumnHeader39"
        Me.ColumnHeader39.Width = 100
        Me.ColumnHeader41.Text = "ColumnHeader41"
        Me.ColumnHeader41.Width = 100
        Me.ColumnHeader42.Text = "ColumnHeader42"
        Me.ColumnHeader42.Width = 100
        Me.ColumnHeader43.Text = "ColumnHeader43"
        Me.ColumnHeader43.Width = 100
        Me.ColumnHeader44.Text = "ColumnHeader44"
        Me.ColumnHeader44.Width = 100
        Me.ColumnHeader45.Text = "ColumnHeader45"
        Me.ColumnHeader45.Width = 100
        Me.ColumnHeader46.Text = "ColumnHeader46"
        Me.ColumnHeader46.Width = 100
        Me.ColumnHeader47.Text = "ColumnHeader47"
        Me.ColumnHeader47.Width = 100
        Me.ColumnHeader48.Text = "ColumnHeader48"
        Me.ColumnHeader48.Width = 100
        Me.ColumnHeader49.Text = "ColumnHeader49"
        Me.ColumnHeader49.Width = 100
        Me.ColumnHeader50.Text = "ColumnHeader50"
        Me.ColumnHeader50.Width = 100
        Me.Chk_Credit.Location = New System.Drawing.Point(654, 28)
        Me.Chk_Credit.Name = "Chk_Credit"
        Me.Chk_Credit.Size = New System.Drawing.Size(140, 24)
        Me.Chk_Credit.Text = "Credit"
        Me.Lbl_TaxID.Location = New System.Drawing.Point(800, 28)
        Me.Lbl_TaxID.Name = "Lbl_TaxID"
        Me.Lbl_TaxID.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_TaxID.Text = "TaxID"
        Me.LabelControl28.Location = New System.Drawing.Point(936, 28)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl28.Text = "LabelControl28"
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip3"
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Text = "ลบหมายเลข Serial"
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Text = "Refresh"
        Me.Lbl_CusTaxID.Location = New System.Drawing.Point(8, 234)
        Me.Lbl_CusTaxID.Name = "Lbl_CusTaxID"
        Me.Lbl_CusTaxID.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_CusTaxID.Text = "CusTaxID"
        Me.LabelControl21.Location = New System.Drawing.Point(144, 234)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl21.Text = "LabelControl21"
        Me.Txt_Total_Price.Location = New System.Drawing.Point(280, 234)
        Me.Txt_Total_Price.Name = "Txt_Total_Price"
        Me.Txt_Total_Price.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl22.Location = New System.Drawing.Point(436, 234)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl22.Text = "LabelControl22"
        Me.Txt_Total_DiscountNex.Location = New System.Drawing.Point(572, 234)
        Me.Txt_Total_DiscountNex.Name = "Txt_Total_DiscountNex"
        Me.Txt_Total_DiscountNex.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl7.Location = New System.Drawing.Point(728, 234)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl7.Text = "LabelControl7"
        Me.LabelControl19.Location = New System.Drawing.Point(864, 234)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl19.Text = "LabelControl19"
        Me.txt_Total_Qty.Location = New System.Drawing.Point(1000, 234)
        Me.txt_Total_Qty.Name = "txt_Total_Qty"
        Me.txt_Total_Qty.Size = New System.Drawing.Size(150, 24)
        Me.txt_Total_SaleNex.Location = New System.Drawing.Point(8, 264)
        Me.txt_Total_SaleNex.Name = "txt_Total_SaleNex"
        Me.txt_Total_SaleNex.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl20.Location = New System.Drawing.Point(164, 264)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl20.Text = "LabelControl20"
        Me.Combo_Detail.Location = New System.Drawing.Point(300, 264)
        Me.Combo_Detail.Name = "Combo_Detail"
        Me.Combo_Detail.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl24.Location = New System.Drawing.Point(456, 264)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl24.Text = "LabelControl24"
        Me.Btn_Return.Location = New System.Drawing.Point(592, 264)
        Me.Btn_Return.Name = "Btn_Return"
        Me.Btn_Return.Size = New System.Drawing.Size(110, 30)
        Me.Btn_Return.Text = "Return"
        Me.DataGridView1_StockPak.Location = New System.Drawing.Point(8, 300)
        Me.DataGridView1_StockPak.Name = "DataGridView1_StockPak"
        Me.DataGridView1_StockPak.Size = New System.Drawing.Size(640, 200)
        Me.DataGridView1_StockPak.Visible = False
        Me.XtraTabPage4.Controls.Add(Me.GroupControl4)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Text = "XtraTabPage4"
        Me.GroupControl4.Controls.Add(Me.ListView5_SN)
        Me.GroupControl4.Controls.Add(Me.Btn_Search)
        Me.GroupControl4.Controls.Add(Me.Lbl_shp_Address2)
        Me.GroupControl4.Controls.Add(Me.CheckButton5)
        Me.GroupControl4.Location = New System.Drawing.Point(8, 8)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(1026, 236)
        Me.GroupControl4.Text = "GroupControl4"
        Me.ListView5_SN.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader33, Me.ColumnHeader34, Me.ColumnHeader51, Me.ColumnHeader53})
        Me.ListView5_SN.FullRowSelect = True
        Me.ListView5_SN.View = System.Windows.Forms.View.Details
        Me.ListView5_SN.Location = New System.Drawing.Point(8, 28)
        Me.ListView5_SN.Name = "ListView5_SN"
        Me.ListView5_SN.Size = New System.Drawing.Size(640, 200)
        Me.ListView5_SN.ContextMenuStrip = Me.ContextMenuStrip3
        Me.ColumnHeader33.Text = "ColumnHeader33"
        Me.ColumnHeader33.Width = 100
        Me.ColumnHeader34.Text = "ColumnHeader34"
        Me.ColumnHeader34.Width = 100
        Me.ColumnHeader51.Text = "ColumnHeader51"
        Me.ColumnHeader51.Width = 100
        Me.ColumnHeader53.Text = "ColumnHeader53"
        Me.ColumnHeader53.Width = 100
        Me.Btn_Search.Location = New System.Drawing.Point(654, 28)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(110, 30)
        Me.Btn_Search.Text = "ค้นหา"
        Me.Lbl_shp_Address2.Location = New System.Drawing.Point(770, 28)
        Me.Lbl_shp_Address2.Name = "Lbl_shp_Address2"
        Me.Lbl_shp_Address2.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_shp_Address2.Text = "xxx"
        Me.CheckButton5.Location = New System.Drawing.Point(906, 28)
        Me.CheckButton5.Name = "CheckButton5"
        Me.CheckButton5.Size = New System.Drawing.Size(110, 30)
        Me.CheckButton5.Text = "CheckButton5"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1200, 760)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl5)
        Me.Controls.Add(Me.XtraTabControl2)
        Me.Name = "frm_New_Quotation_prd"
        Me.Text = "frm_New_Quotation_prd"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
