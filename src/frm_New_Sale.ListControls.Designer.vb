Partial Class frm_New_Sale
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents txt_Cus_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker1_Sale As DateTimePicker
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Qt_ID As TextBox
    Friend WithEvents Btn_Save_Update As DevExpress.XtraEditors.CheckButton
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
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
    Friend WithEvents btn_del_L1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ContextMenuStrip3 As ContextMenuStrip
    Friend WithEvents Lbl_TaxID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabPage7 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ListView3 As ListView
    Friend WithEvents ColumnHeader29 As ColumnHeader
    Friend WithEvents ColumnHeader30 As ColumnHeader
    Friend WithEvents ColumnHeader31 As ColumnHeader
    Friend WithEvents ColumnHeader40 As ColumnHeader
    Friend WithEvents Lbl_Taxinvoice As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColumnHeader52 As ColumnHeader
    Friend WithEvents ToolStrip_RETURN_CustockL4 As ToolStripMenuItem
    Friend WithEvents Txt_Vat As TextBox
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Show_Shop_NameShop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Show_Shop_Name As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Show_Price As TextBox
    Friend WithEvents Txt_Total_Sale_Vat As TextBox
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl10 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ListView2 As ListView
    Friend WithEvents ColumnHeader18 As ColumnHeader
    Friend WithEvents ColumnHeader19 As ColumnHeader
    Friend WithEvents ColumnHeader20 As ColumnHeader
    Friend WithEvents Btn_Pin_DeleteL2 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Btn_Pin_DeleteL1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.btn_DelSN = New DevExpress.XtraEditors.CheckButton()
        Me.Txt_Total_Discou_List = New System.Windows.Forms.TextBox()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Total_SaleNex_Ex_Vat = New System.Windows.Forms.TextBox()
        Me.Lbl_รวมราคาหลังส่นลด = New DevExpress.XtraEditors.LabelControl()
        Me.btn_Del_All = New DevExpress.XtraEditors.CheckButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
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
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.txt_Scan_Barcode = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Ad_Qty1 = New System.Windows.Forms.TextBox()
        Me.Txt_Total_Price = New System.Windows.Forms.TextBox()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.Lbl_Cus_Point = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.Btn_CearBill = New DevExpress.XtraEditors.CheckButton()
        Me.txt_SA_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        Me.txt_Cus_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl75 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_New_Product = New System.Windows.Forms.ToolStripMenuItem()
        Me.Combo_Remark = New System.Windows.Forms.ComboBox()
        Me.Chk_Print_Remark_to_Receipe = New DevExpress.XtraEditors.CheckEdit()
        Me.Btn_ToolStrip_Colum_resiz = New System.Windows.Forms.ToolStripMenuItem()
        Me.Vat_Type = New System.Windows.Forms.ComboBox()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.Group_Pic_Scan_items = New DevExpress.XtraEditors.GroupControl()
        Me.Picture_Scan_items = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        Me.txt_Cus_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker1_Sale = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Qt_ID = New System.Windows.Forms.TextBox()
        Me.Btn_Save_Update = New DevExpress.XtraEditors.CheckButton()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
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
        Me.btn_del_L1 = New DevExpress.XtraEditors.CheckButton()
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Lbl_TaxID = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage7 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView3 = New System.Windows.Forms.ListView()
        Me.ColumnHeader29 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader30 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader31 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader40 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Lbl_Taxinvoice = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.ColumnHeader52 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ToolStrip_RETURN_CustockL4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Txt_Vat = New System.Windows.Forms.TextBox()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Show_Shop_NameShop = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Show_Shop_Name = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Show_Price = New System.Windows.Forms.TextBox()
        Me.Txt_Total_Sale_Vat = New System.Windows.Forms.TextBox()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Btn_Pin_DeleteL2 = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Pin_DeleteL1 = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_shp_Address2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_DiscouBil_Persen = New System.Windows.Forms.TextBox()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_DiscouBil_Baht = New System.Windows.Forms.TextBox()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Total_Nex_discount = New System.Windows.Forms.TextBox()
        Me.Lbl_Total_Qty = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_NEW_point = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_แต้ม = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_แต้มใหม่ = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Discount = New DevExpress.XtraEditors.CheckButton()
        Me.Group_Remark = New DevExpress.XtraEditors.GroupControl()
        Me.Chk_Credit = New System.Windows.Forms.CheckBox()
        Me.XtraTabControl3 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl44 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl45 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl43 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage8 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage9 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView5_SN = New System.Windows.Forms.ListView()
        Me.ColumnHeader33 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader34 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader51 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader53 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.PrintDocument5 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument6 = New System.Drawing.Printing.PrintDocument()
        Me.Btn_Print = New DevExpress.XtraEditors.DropDownButton()
        Me.ContextMenuStrip4_Preview = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintDocument7 = New System.Drawing.Printing.PrintDocument()
        Me.LabelControl53 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Money_Cas = New System.Windows.Forms.TextBox()
        Me.LabelControl55 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl54 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Money_Chang = New System.Windows.Forms.TextBox()
        Me.txt_Money_Credit = New System.Windows.Forms.TextBox()
        Me.LabelControl56 = New DevExpress.XtraEditors.LabelControl()
        Me.ShowPriceSaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Lbl_Old_Recive_Money_Cas = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Confirm = New DevExpress.XtraEditors.DropDownButton()
        Me.ContextMenuStrip5_Confirm = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem5_Delivery_Note = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Btn_CutStock_1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPostพมพใบปะหนากลองสงสนคาToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColumnHeader54 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.XtraTabPage11 = New DevExpress.XtraTab.XtraTabPage()
        Me.ListView4 = New System.Windows.Forms.ListView()
        Me.ColumnHeader57 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader58 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader59 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader60 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader61 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader62 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader63 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader55 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader56 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Lbl_Cus_Point_Show = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_แต้ม2 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_แต้มสะสม = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl58 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl59 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl60 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Cus_Group = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl62 = New DevExpress.XtraEditors.LabelControl()
        Me.ColumnHeader64 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader65 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader66 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader67 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader68 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip4_PK = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStrip_Delete_PK = New System.Windows.Forms.ToolStripMenuItem()
        Me.LabelControl63 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_BK_Detail = New System.Windows.Forms.ComboBox()
        Me.LabelControl61 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Credit_Card = New System.Windows.Forms.ComboBox()
        Me.Combo_Username = New System.Windows.Forms.ComboBox()
        Me.Lbl_Username = New DevExpress.XtraEditors.LabelControl()
        Me.Chk_Open_Date = New System.Windows.Forms.CheckBox()
        Me.Btn_Package = New DevExpress.XtraEditors.DropDownButton()
        Me.ContextMenuStrip_identify = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ServivseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.XtraTabPage12 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.Combo_BK_Name = New System.Windows.Forms.ComboBox()
        Me.Txt_BK_Number = New System.Windows.Forms.TextBox()
        Me.LabelControl65 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl66 = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_User_Sale = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.CheckButton5 = New DevExpress.XtraEditors.CheckButton()
        Me.PackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Search_Prd = New System.Windows.Forms.ToolStripMenuItem()
        Me.DateTimePicker2_Receipet = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl47 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl49 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl50 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl52 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl64 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl68 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl69 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl71 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl72 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl74 = New DevExpress.XtraEditors.LabelControl()
        Me.SuspendLayout()
        Me.GroupControl6.Location = New System.Drawing.Point(8, 8)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(120, 36)
        Me.GroupControl6.Text = "GroupControl6"
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage5, Me.XtraTabPage4})
        Me.XtraTabControl2.Location = New System.Drawing.Point(8, 50)
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.Size = New System.Drawing.Size(1072, 282)
        Me.XtraTabPage5.Controls.Add(Me.GroupControl8)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Text = "XtraTabPage5"
        Me.GroupControl8.Location = New System.Drawing.Point(8, 8)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(120, 36)
        Me.GroupControl8.Text = "GroupControl8"
        Me.PanelControl5.Controls.Add(Me.btn_DelSN)
        Me.PanelControl5.Controls.Add(Me.Txt_Total_Discou_List)
        Me.PanelControl5.Controls.Add(Me.LabelControl19)
        Me.PanelControl5.Controls.Add(Me.txt_Total_SaleNex_Ex_Vat)
        Me.PanelControl5.Controls.Add(Me.Lbl_รวมราคาหลังส่นลด)
        Me.PanelControl5.Controls.Add(Me.btn_Del_All)
        Me.PanelControl5.Location = New System.Drawing.Point(8, 338)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(828, 46)
        Me.btn_DelSN.Location = New System.Drawing.Point(8, 8)
        Me.btn_DelSN.Name = "btn_DelSN"
        Me.btn_DelSN.Size = New System.Drawing.Size(110, 30)
        Me.btn_DelSN.Text = "DelSN"
        Me.Txt_Total_Discou_List.Location = New System.Drawing.Point(124, 8)
        Me.Txt_Total_Discou_List.Name = "Txt_Total_Discou_List"
        Me.Txt_Total_Discou_List.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl19.Location = New System.Drawing.Point(280, 8)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl19.Text = "LabelControl19"
        Me.txt_Total_SaleNex_Ex_Vat.Location = New System.Drawing.Point(416, 8)
        Me.txt_Total_SaleNex_Ex_Vat.Name = "txt_Total_SaleNex_Ex_Vat"
        Me.txt_Total_SaleNex_Ex_Vat.Size = New System.Drawing.Size(150, 24)
        Me.Lbl_รวมราคาหลังส่นลด.Location = New System.Drawing.Point(572, 8)
        Me.Lbl_รวมราคาหลังส่นลด.Name = "Lbl_รวมราคาหลังส่นลด"
        Me.Lbl_รวมราคาหลังส่นลด.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_รวมราคาหลังส่นลด.Text = "รวมราคาหลังส่นลด"
        Me.btn_Del_All.Location = New System.Drawing.Point(708, 8)
        Me.btn_Del_All.Name = "btn_Del_All"
        Me.btn_Del_All.Size = New System.Drawing.Size(110, 30)
        Me.btn_Del_All.Text = "Delete ALL"
        Me.PanelControl2.Location = New System.Drawing.Point(842, 338)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(120, 16)
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage7})
        Me.XtraTabControl1.Location = New System.Drawing.Point(8, 390)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.Size = New System.Drawing.Size(1176, 312)
        Me.XtraTabPage1.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage1.Controls.Add(Me.TableLayoutPanel1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Text = "XtraTabPage1"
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
        Me.Lbl_Cus_Address2.Text = "xxx"
        Me.Lbl_Cus_Email.Location = New System.Drawing.Point(144, 28)
        Me.Lbl_Cus_Email.Name = "Lbl_Cus_Email"
        Me.Lbl_Cus_Email.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_Cus_Email.Text = "xxx"
        Me.Lbl_Cus_Phone.Location = New System.Drawing.Point(280, 28)
        Me.Lbl_Cus_Phone.Name = "Lbl_Cus_Phone"
        Me.Lbl_Cus_Phone.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_Cus_Phone.Text = "xxx"
        Me.Lbl_Cus_Address.Location = New System.Drawing.Point(416, 28)
        Me.Lbl_Cus_Address.Name = "Lbl_Cus_Address"
        Me.Lbl_Cus_Address.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_Cus_Address.Text = "xxx"
        Me.Lbl_Cus_Name.Location = New System.Drawing.Point(552, 28)
        Me.Lbl_Cus_Name.Name = "Lbl_Cus_Name"
        Me.Lbl_Cus_Name.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_Cus_Name.Text = "xxx"
        Me.Lbl_Cus_id.Location = New System.Drawing.Point(688, 28)
        Me.Lbl_Cus_id.Name = "Lbl_Cus_id"
        Me.Lbl_Cus_id.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_Cus_id.Text = "xxx"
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
        Me.LabelControl18.Location = New System.Drawing.Point(8, 54)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl18.Text = "LabelControl18"
        Me.PanelControl1.Controls.Add(Me.txt_Scan_Barcode)
        Me.PanelControl1.Controls.Add(Me.PictureBox1)
        Me.PanelControl1.Controls.Add(Me.LabelControl20)
        Me.PanelControl1.Controls.Add(Me.LabelControl21)
        Me.PanelControl1.Controls.Add(Me.txt_Ad_Qty1)
        Me.PanelControl1.Controls.Add(Me.Txt_Total_Price)
        Me.PanelControl1.Controls.Add(Me.LabelControl22)
        Me.PanelControl1.Controls.Add(Me.Lbl_Cus_Point)
        Me.PanelControl1.Controls.Add(Me.LabelControl24)
        Me.PanelControl1.Location = New System.Drawing.Point(8, 708)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1130, 142)
        Me.txt_Scan_Barcode.Location = New System.Drawing.Point(8, 8)
        Me.txt_Scan_Barcode.Name = "txt_Scan_Barcode"
        Me.txt_Scan_Barcode.Size = New System.Drawing.Size(150, 24)
        Me.PictureBox1.Location = New System.Drawing.Point(164, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 100)
        Me.LabelControl20.Location = New System.Drawing.Point(270, 8)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl20.Text = "LabelControl20"
        Me.LabelControl21.Location = New System.Drawing.Point(406, 8)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl21.Text = "LabelControl21"
        Me.txt_Ad_Qty1.Location = New System.Drawing.Point(542, 8)
        Me.txt_Ad_Qty1.Name = "txt_Ad_Qty1"
        Me.txt_Ad_Qty1.Size = New System.Drawing.Size(150, 24)
        Me.Txt_Total_Price.Location = New System.Drawing.Point(698, 8)
        Me.Txt_Total_Price.Name = "Txt_Total_Price"
        Me.Txt_Total_Price.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl22.Location = New System.Drawing.Point(854, 8)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl22.Text = "LabelControl22"
        Me.Lbl_Cus_Point.Location = New System.Drawing.Point(990, 8)
        Me.Lbl_Cus_Point.Name = "Lbl_Cus_Point"
        Me.Lbl_Cus_Point.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_Cus_Point.Text = "Cus Point"
        Me.LabelControl24.Location = New System.Drawing.Point(8, 114)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl24.Text = "LabelControl24"
        Me.GroupControl2.Controls.Add(Me.Btn_CearBill)
        Me.GroupControl2.Controls.Add(Me.txt_SA_ID)
        Me.GroupControl2.Controls.Add(Me.CheckButton1)
        Me.GroupControl2.Controls.Add(Me.txt_Cus_Name)
        Me.GroupControl2.Controls.Add(Me.LabelControl75)
        Me.GroupControl2.Controls.Add(Me.Combo_Remark)
        Me.GroupControl2.Controls.Add(Me.Chk_Print_Remark_to_Receipe)
        Me.GroupControl2.Controls.Add(Me.Vat_Type)
        Me.GroupControl2.Controls.Add(Me.Group_Pic_Scan_items)
        Me.GroupControl2.Location = New System.Drawing.Point(8, 8)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(1150, 208)
        Me.GroupControl2.Text = "GroupControl2"
        Me.Btn_CearBill.Location = New System.Drawing.Point(8, 28)
        Me.Btn_CearBill.Name = "Btn_CearBill"
        Me.Btn_CearBill.Size = New System.Drawing.Size(110, 30)
        Me.Btn_CearBill.Text = "CearBill"
        Me.txt_SA_ID.Location = New System.Drawing.Point(124, 28)
        Me.txt_SA_ID.Name = "txt_SA_ID"
        Me.txt_SA_ID.Size = New System.Drawing.Size(150, 24)
        Me.CheckButton1.Location = New System.Drawing.Point(280, 28)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(110, 30)
        Me.CheckButton1.Text = "CheckButton1"
        Me.txt_Cus_Name.Location = New System.Drawing.Point(396, 28)
        Me.txt_Cus_Name.Name = "txt_Cus_Name"
        Me.txt_Cus_Name.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl75.Location = New System.Drawing.Point(552, 28)
        Me.LabelControl75.Name = "LabelControl75"
        Me.LabelControl75.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl75.Text = "LabelControl75"
        Me.Btn_New_Product.Name = "Btn_New_Product"
        Me.Btn_New_Product.Text = "New Product"
        Me.Combo_Remark.Location = New System.Drawing.Point(688, 28)
        Me.Combo_Remark.Name = "Combo_Remark"
        Me.Combo_Remark.Size = New System.Drawing.Size(150, 24)
        Me.Chk_Print_Remark_to_Receipe.Location = New System.Drawing.Point(844, 28)
        Me.Chk_Print_Remark_to_Receipe.Name = "Chk_Print_Remark_to_Receipe"
        Me.Chk_Print_Remark_to_Receipe.Size = New System.Drawing.Size(140, 24)
        Me.Chk_Print_Remark_to_Receipe.Properties.Caption = " (ตีพิมพ์ ) หมายเหตุ :"
        Me.Btn_ToolStrip_Colum_resiz.Name = "Btn_ToolStrip_Colum_resiz"
        Me.Btn_ToolStrip_Colum_resiz.Text = "ToolStrip Colum resiz"
        Me.Vat_Type.Items.AddRange(New Object() {"No vat", "in vat", "Ex vat"})
        Me.Vat_Type.Location = New System.Drawing.Point(990, 28)
        Me.Vat_Type.Name = "Vat_Type"
        Me.Vat_Type.Size = New System.Drawing.Size(150, 24)
        Me.Group_Pic_Scan_items.Controls.Add(Me.Picture_Scan_items)
        Me.Group_Pic_Scan_items.Location = New System.Drawing.Point(8, 64)
        Me.Group_Pic_Scan_items.Name = "Group_Pic_Scan_items"
        Me.Group_Pic_Scan_items.Size = New System.Drawing.Size(120, 136)
        Me.Group_Pic_Scan_items.Visible = False
        Me.Group_Pic_Scan_items.Text = "Pic Scan items"
        Me.Picture_Scan_items.Location = New System.Drawing.Point(8, 28)
        Me.Picture_Scan_items.Name = "Picture_Scan_items"
        Me.Picture_Scan_items.Size = New System.Drawing.Size(100, 100)
        Me.Picture_Scan_items.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.TableLayoutPanel1.Controls.Add(Me.txt_Cus_ID)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl4)
        Me.TableLayoutPanel1.Controls.Add(Me.DateTimePicker1_Sale)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl3)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl2)
        Me.TableLayoutPanel1.Controls.Add(Me.txt_Qt_ID)
        Me.TableLayoutPanel1.Controls.Add(Me.Btn_Save_Update)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(8, 222)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1140, 46)
        Me.TableLayoutPanel1.ColumnCount = 8
        Me.PreviewToolStripMenuItem.Name = "PreviewToolStripMenuItem"
        Me.PreviewToolStripMenuItem.Text = "Preview"
        Me.SplitterControl1.Location = New System.Drawing.Point(1144, 708)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(6, 100)
        Me.txt_Cus_ID.Location = New System.Drawing.Point(8, 8)
        Me.txt_Cus_ID.Name = "txt_Cus_ID"
        Me.txt_Cus_ID.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl4.Location = New System.Drawing.Point(164, 8)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl4.Text = "LabelControl4"
        Me.DateTimePicker1_Sale.Location = New System.Drawing.Point(300, 8)
        Me.DateTimePicker1_Sale.Name = "DateTimePicker1_Sale"
        Me.DateTimePicker1_Sale.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl3.Location = New System.Drawing.Point(456, 8)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl3.Text = "LabelControl3"
        Me.LabelControl1.Location = New System.Drawing.Point(592, 8)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl1.Text = "LabelControl1"
        Me.LabelControl2.Location = New System.Drawing.Point(728, 8)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl2.Text = "LabelControl2"
        Me.txt_Qt_ID.Location = New System.Drawing.Point(864, 8)
        Me.txt_Qt_ID.Name = "txt_Qt_ID"
        Me.txt_Qt_ID.Size = New System.Drawing.Size(150, 24)
        Me.Btn_Save_Update.Location = New System.Drawing.Point(1020, 8)
        Me.Btn_Save_Update.Name = "Btn_Save_Update"
        Me.Btn_Save_Update.Size = New System.Drawing.Size(110, 30)
        Me.Btn_Save_Update.Text = "Save Update"
        Me.XtraTabPage4.Controls.Add(Me.GroupControl11)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Text = "XtraTabPage4"
        Me.GroupControl11.Controls.Add(Me.ListView1)
        Me.GroupControl11.Controls.Add(Me.btn_del_L1)
        Me.GroupControl11.Controls.Add(Me.Lbl_TaxID)
        Me.GroupControl11.Controls.Add(Me.LabelControl28)
        Me.GroupControl11.Location = New System.Drawing.Point(8, 8)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(1046, 236)
        Me.GroupControl11.Text = "GroupControl11"
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader35, Me.ColumnHeader36, Me.ColumnHeader37, Me.ColumnHeader38, Me.ColumnHeader39, Me.ColumnHeader41, Me.ColumnHeader42, Me.ColumnHeader43, Me.ColumnHeader44, Me.ColumnHeader45, Me.ColumnHeader46, Me.ColumnHeader47, Me.ColumnHeader48, Me.ColumnHeader49, Me.ColumnHeader50, Me.ColumnHeader52})
        Me.ListView1.FullRowSelect = True
        Me.ListView1.View = System.Windows.Forms.View.Details
        Me.ListView1.Location = New System.Drawing.Point(8, 28)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(640, 200)
        Me.ListView1.AllowDrop = True
        Me.ListView1.ContextMenuStrip = Me.ContextMenuStrip3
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
        Me.btn_del_L1.Location = New System.Drawing.Point(654, 28)
        Me.btn_del_L1.Name = "btn_del_L1"
        Me.btn_del_L1.Size = New System.Drawing.Size(110, 30)
        Me.btn_del_L1.Text = "del L1"
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_New_Product, Me.Btn_ToolStrip_Colum_resiz, Me.ToolStrip_RETURN_CustockL4})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip3"
        Me.Lbl_TaxID.Location = New System.Drawing.Point(770, 28)
        Me.Lbl_TaxID.Name = "Lbl_TaxID"
        Me.Lbl_TaxID.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_TaxID.Text = "xxx"
        Me.LabelControl28.Location = New System.Drawing.Point(906, 28)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl28.Text = "LabelControl28"
        Me.XtraTabPage7.Controls.Add(Me.GroupControl9)
        Me.XtraTabPage7.Name = "XtraTabPage7"
        Me.XtraTabPage7.Text = "XtraTabPage7"
        Me.GroupControl9.Controls.Add(Me.ListView3)
        Me.GroupControl9.Controls.Add(Me.Lbl_Taxinvoice)
        Me.GroupControl9.Controls.Add(Me.LabelControl25)
        Me.GroupControl9.Controls.Add(Me.Txt_Vat)
        Me.GroupControl9.Controls.Add(Me.LabelControl23)
        Me.GroupControl9.Controls.Add(Me.Lbl_Show_Shop_NameShop)
        Me.GroupControl9.Controls.Add(Me.Lbl_Show_Shop_Name)
        Me.GroupControl9.Controls.Add(Me.txt_Show_Price)
        Me.GroupControl9.Controls.Add(Me.Txt_Total_Sale_Vat)
        Me.GroupControl9.Controls.Add(Me.LabelControl26)
        Me.GroupControl9.Location = New System.Drawing.Point(8, 8)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(1086, 266)
        Me.GroupControl9.Text = "GroupControl9"
        Me.ListView3.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader29, Me.ColumnHeader30, Me.ColumnHeader31, Me.ColumnHeader40})
        Me.ListView3.FullRowSelect = True
        Me.ListView3.View = System.Windows.Forms.View.Details
        Me.ListView3.Location = New System.Drawing.Point(8, 28)
        Me.ListView3.Name = "ListView3"
        Me.ListView3.Size = New System.Drawing.Size(640, 200)
        Me.ColumnHeader29.Text = "ColumnHeader29"
        Me.ColumnHeader29.Width = 100
        Me.ColumnHeader30.Text = "ColumnHeader30"
        Me.ColumnHeader30.Width = 100
        Me.ColumnHeader31.Text = "ColumnHeader31"
        Me.ColumnHeader31.Width = 100
        Me.ColumnHeader40.Text = "ColumnHeader40"
        Me.ColumnHeader40.Width = 100
        Me.Lbl_Taxinvoice.Location = New System.Drawing.Point(654, 28)
        Me.Lbl_Taxinvoice.Name = "Lbl_Taxinvoice"
        Me.Lbl_Taxinvoice.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_Taxinvoice.Text = "Taxinvoice"
        Me.LabelControl25.Location = New System.Drawing.Point(790, 28)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl25.Text = "LabelControl25"
        Me.ColumnHeader52.Text = "ColumnHeader52"
        Me.ColumnHeader52.Width = 100
        Me.ToolStrip_RETURN_CustockL4.Name = "ToolStrip_RETURN_CustockL4"
        Me.ToolStrip_RETURN_CustockL4.Text = "RETURN CustockL4"
        Me.Txt_Vat.Location = New System.Drawing.Point(926, 28)
        Me.Txt_Vat.Name = "Txt_Vat"
        Me.Txt_Vat.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl23.Location = New System.Drawing.Point(8, 234)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl23.Text = "LabelControl23"
        Me.Lbl_Show_Shop_NameShop.Location = New System.Drawing.Point(144, 234)
        Me.Lbl_Show_Shop_NameShop.Name = "Lbl_Show_Shop_NameShop"
        Me.Lbl_Show_Shop_NameShop.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_Show_Shop_NameShop.Text = "Show Shop NameShop"
        Me.Lbl_Show_Shop_Name.Location = New System.Drawing.Point(280, 234)
        Me.Lbl_Show_Shop_Name.Name = "Lbl_Show_Shop_Name"
        Me.Lbl_Show_Shop_Name.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_Show_Shop_Name.Text = "Show Shop Name"
        Me.txt_Show_Price.Location = New System.Drawing.Point(416, 234)
        Me.txt_Show_Price.Name = "txt_Show_Price"
        Me.txt_Show_Price.Size = New System.Drawing.Size(150, 24)
        Me.Txt_Total_Sale_Vat.Location = New System.Drawing.Point(572, 234)
        Me.Txt_Total_Sale_Vat.Name = "Txt_Total_Sale_Vat"
        Me.Txt_Total_Sale_Vat.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl26.Location = New System.Drawing.Point(728, 234)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl26.Text = "LabelControl26"
        Me.PanelControl7.Location = New System.Drawing.Point(8, 856)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(120, 16)
        Me.PanelControl4.Location = New System.Drawing.Point(134, 856)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(120, 16)
        Me.PanelControl3.Controls.Add(Me.GroupControl10)
        Me.PanelControl3.Location = New System.Drawing.Point(8, 878)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1180, 348)
        Me.GroupControl10.Controls.Add(Me.ListView2)
        Me.GroupControl10.Controls.Add(Me.Btn_Pin_DeleteL2)
        Me.GroupControl10.Controls.Add(Me.Btn_Pin_DeleteL1)
        Me.GroupControl10.Controls.Add(Me.LabelControl29)
        Me.GroupControl10.Controls.Add(Me.LabelControl6)
        Me.GroupControl10.Controls.Add(Me.LabelControl27)
        Me.GroupControl10.Controls.Add(Me.Lbl_shp_Address2)
        Me.GroupControl10.Controls.Add(Me.LabelControl30)
        Me.GroupControl10.Controls.Add(Me.LabelControl31)
        Me.GroupControl10.Controls.Add(Me.Txt_DiscouBil_Persen)
        Me.GroupControl10.Controls.Add(Me.LabelControl32)
        Me.GroupControl10.Controls.Add(Me.Txt_DiscouBil_Baht)
        Me.GroupControl10.Controls.Add(Me.LabelControl33)
        Me.GroupControl10.Controls.Add(Me.Txt_Total_Nex_discount)
        Me.GroupControl10.Controls.Add(Me.Lbl_Total_Qty)
        Me.GroupControl10.Controls.Add(Me.LabelControl7)
        Me.GroupControl10.Controls.Add(Me.Lbl_NEW_point)
        Me.GroupControl10.Controls.Add(Me.Lbl_แต้ม)
        Me.GroupControl10.Controls.Add(Me.Lbl_แต้มใหม่)
        Me.GroupControl10.Controls.Add(Me.Btn_Discount)
        Me.GroupControl10.Controls.Add(Me.Group_Remark)
        Me.GroupControl10.Location = New System.Drawing.Point(8, 8)
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(1162, 332)
        Me.GroupControl10.Text = "GroupControl10"
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader18, Me.ColumnHeader19, Me.ColumnHeader20})
        Me.ListView2.FullRowSelect = True
        Me.ListView2.View = System.Windows.Forms.View.Details
        Me.ListView2.Location = New System.Drawing.Point(8, 28)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(640, 200)
        Me.ListView2.AllowDrop = True
        Me.ListView2.ContextMenuStrip = Me.ContextMenuStrip4_PK
        Me.ColumnHeader18.Text = "ColumnHeader18"
        Me.ColumnHeader18.Width = 100
        Me.ColumnHeader19.Text = "ColumnHeader19"
        Me.ColumnHeader19.Width = 100
        Me.ColumnHeader20.Text = "ColumnHeader20"
        Me.ColumnHeader20.Width = 100
        Me.Btn_Pin_DeleteL2.Location = New System.Drawing.Point(654, 28)
        Me.Btn_Pin_DeleteL2.Name = "Btn_Pin_DeleteL2"
        Me.Btn_Pin_DeleteL2.Size = New System.Drawing.Size(110, 30)
        Me.Btn_Pin_DeleteL2.AllowDrop = True
        Me.Btn_Pin_DeleteL2.Text = "Pin DeleteL2"
        Me.Btn_Pin_DeleteL1.Location = New System.Drawing.Point(770, 28)
        Me.Btn_Pin_DeleteL1.Name = "Btn_Pin_DeleteL1"
        Me.Btn_Pin_DeleteL1.Size = New System.Drawing.Size(110, 30)
        Me.Btn_Pin_DeleteL1.AllowDrop = True
        Me.Btn_Pin_DeleteL1.Text = "Pin DeleteL1"
        Me.LabelControl29.Location = New System.Drawing.Point(886, 28)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl29.Text = "LabelControl29"
        Me.LabelControl6.Location = New System.Drawing.Point(1022, 28)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl6.Text = "LabelControl6"
        Me.LabelControl27.Location = New System.Drawing.Point(8, 234)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl27.Text = "LabelControl27"
        Me.Lbl_shp_Address2.Location = New System.Drawing.Point(144, 234)
        Me.Lbl_shp_Address2.Name = "Lbl_shp_Address2"
        Me.Lbl_shp_Address2.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_shp_Address2.Text = "xxx"
        Me.LabelControl30.Location = New System.Drawing.Point(280, 234)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl30.Text = "LabelControl30"
        Me.LabelControl31.Location = New System.Drawing.Point(416, 234)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl31.Text = "LabelControl31"
        Me.Txt_DiscouBil_Persen.Location = New System.Drawing.Point(552, 234)
        Me.Txt_DiscouBil_Persen.Name = "Txt_DiscouBil_Persen"
        Me.Txt_DiscouBil_Persen.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl32.Location = New System.Drawing.Point(708, 234)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl32.Text = "LabelControl32"
        Me.Txt_DiscouBil_Baht.Location = New System.Drawing.Point(844, 234)
        Me.Txt_DiscouBil_Baht.Name = "Txt_DiscouBil_Baht"
        Me.Txt_DiscouBil_Baht.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl33.Location = New System.Drawing.Point(1000, 234)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl33.Text = "LabelControl33"
        Me.Txt_Total_Nex_discount.Location = New System.Drawing.Point(8, 264)
        Me.Txt_Total_Nex_discount.Name = "Txt_Total_Nex_discount"
        Me.Txt_Total_Nex_discount.Size = New System.Drawing.Size(150, 24)
        Me.Lbl_Total_Qty.Location = New System.Drawing.Point(164, 264)
        Me.Lbl_Total_Qty.Name = "Lbl_Total_Qty"
        Me.Lbl_Total_Qty.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_Total_Qty.Text = "Total Qty"
        Me.LabelControl7.Location = New System.Drawing.Point(300, 264)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl7.Text = "LabelControl7"
        Me.Lbl_NEW_point.Location = New System.Drawing.Point(436, 264)
        Me.Lbl_NEW_point.Name = "Lbl_NEW_point"
        Me.Lbl_NEW_point.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_NEW_point.Text = "NEW point"
        Me.Lbl_แต้ม.Location = New System.Drawing.Point(572, 264)
        Me.Lbl_แต้ม.Name = "Lbl_แต้ม"
        Me.Lbl_แต้ม.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_แต้ม.Text = "แต้ม"
        Me.Lbl_แต้มใหม่.Location = New System.Drawing.Point(708, 264)
        Me.Lbl_แต้มใหม่.Name = "Lbl_แต้มใหม่"
        Me.Lbl_แต้มใหม่.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_แต้มใหม่.Text = "แต้มใหม่"
        Me.Btn_Discount.Location = New System.Drawing.Point(844, 264)
        Me.Btn_Discount.Name = "Btn_Discount"
        Me.Btn_Discount.Size = New System.Drawing.Size(110, 30)
        Me.Btn_Discount.Text = "Discount"
        Me.Group_Remark.Controls.Add(Me.Chk_Credit)
        Me.Group_Remark.Location = New System.Drawing.Point(960, 264)
        Me.Group_Remark.Name = "Group_Remark"
        Me.Group_Remark.Size = New System.Drawing.Size(158, 60)
        Me.Group_Remark.Text = "Remark"
        Me.Chk_Credit.Location = New System.Drawing.Point(8, 28)
        Me.Chk_Credit.Name = "Chk_Credit"
        Me.Chk_Credit.Size = New System.Drawing.Size(140, 24)
        Me.Chk_Credit.Text = "Credit"
        Me.XtraTabControl3.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage6, Me.XtraTabPage8, Me.XtraTabPage9, Me.XtraTabPage11, Me.XtraTabPage12})
        Me.XtraTabControl3.Location = New System.Drawing.Point(8, 1232)
        Me.XtraTabControl3.Name = "XtraTabControl3"
        Me.XtraTabControl3.Size = New System.Drawing.Size(1166, 318)
        Me.XtraTabPage6.Controls.Add(Me.LabelControl44)
        Me.XtraTabPage6.Controls.Add(Me.LabelControl45)
        Me.XtraTabPage6.Controls.Add(Me.LabelControl43)
        Me.XtraTabPage6.Controls.Add(Me.LabelControl42)
        Me.XtraTabPage6.Controls.Add(Me.LabelControl41)
        Me.XtraTabPage6.Controls.Add(Me.LabelControl40)
        Me.XtraTabPage6.Controls.Add(Me.LabelControl39)
        Me.XtraTabPage6.Controls.Add(Me.LabelControl38)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Text = "XtraTabPage6"
        Me.LabelControl44.Location = New System.Drawing.Point(8, 8)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl44.Text = "LabelControl44"
        Me.LabelControl45.Location = New System.Drawing.Point(144, 8)
        Me.LabelControl45.Name = "LabelControl45"
        Me.LabelControl45.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl45.Text = "LabelControl45"
        Me.LabelControl43.Location = New System.Drawing.Point(280, 8)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl43.Text = "LabelControl43"
        Me.LabelControl42.Location = New System.Drawing.Point(416, 8)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl42.Text = "LabelControl42"
        Me.LabelControl41.Location = New System.Drawing.Point(552, 8)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl41.Text = "LabelControl41"
        Me.LabelControl40.Location = New System.Drawing.Point(688, 8)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl40.Text = "LabelControl40"
        Me.LabelControl39.Location = New System.Drawing.Point(824, 8)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl39.Text = "LabelControl39"
        Me.LabelControl38.Location = New System.Drawing.Point(960, 8)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl38.Text = "LabelControl38"
        Me.XtraTabPage8.Name = "XtraTabPage8"
        Me.XtraTabPage8.Text = "XtraTabPage8"
        Me.XtraTabPage9.Controls.Add(Me.GroupControl4)
        Me.XtraTabPage9.Name = "XtraTabPage9"
        Me.XtraTabPage9.Text = "XtraTabPage9"
        Me.GroupControl4.Controls.Add(Me.ListView5_SN)
        Me.GroupControl4.Controls.Add(Me.Btn_Print)
        Me.GroupControl4.Controls.Add(Me.LabelControl53)
        Me.GroupControl4.Controls.Add(Me.txt_Money_Cas)
        Me.GroupControl4.Controls.Add(Me.LabelControl55)
        Me.GroupControl4.Controls.Add(Me.LabelControl54)
        Me.GroupControl4.Controls.Add(Me.txt_Money_Chang)
        Me.GroupControl4.Controls.Add(Me.txt_Money_Credit)
        Me.GroupControl4.Controls.Add(Me.LabelControl56)
        Me.GroupControl4.Controls.Add(Me.Lbl_Old_Recive_Money_Cas)
        Me.GroupControl4.Controls.Add(Me.Btn_Confirm)
        Me.GroupControl4.Location = New System.Drawing.Point(8, 8)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(1076, 272)
        Me.GroupControl4.Text = "GroupControl4"
        Me.ListView5_SN.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader33, Me.ColumnHeader34, Me.ColumnHeader51, Me.ColumnHeader53, Me.ColumnHeader54})
        Me.ListView5_SN.FullRowSelect = True
        Me.ListView5_SN.View = System.Windows.Forms.View.Details
        Me.ListView5_SN.Location = New System.Drawing.Point(8, 28)
        Me.ListView5_SN.Name = "ListView5_SN"
        Me.ListView5_SN.Size = New System.Drawing.Size(640, 200)
        Me.ColumnHeader33.Text = "ColumnHeader33"
        Me.ColumnHeader33.Width = 100
        Me.ColumnHeader34.Text = "ColumnHeader34"
        Me.ColumnHeader34.Width = 100
        Me.ColumnHeader51.Text = "ColumnHeader51"
        Me.ColumnHeader51.Width = 100
        Me.ColumnHeader53.Text = "ColumnHeader53"
        Me.ColumnHeader53.Width = 100
        Me.Btn_Print.Location = New System.Drawing.Point(654, 28)
        Me.Btn_Print.Name = "Btn_Print"
        Me.Btn_Print.Size = New System.Drawing.Size(120, 30)
        Me.Btn_Print.Text = "Print"
        Me.ContextMenuStrip4_Preview.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PreviewToolStripMenuItem, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ShowPriceSaleToolStripMenuItem})
        Me.ContextMenuStrip4_Preview.Name = "ContextMenuStrip4_Preview"
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Text = "ToolStripMenuItem3"
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Text = "ToolStripMenuItem4"
        Me.LabelControl53.Location = New System.Drawing.Point(780, 28)
        Me.LabelControl53.Name = "LabelControl53"
        Me.LabelControl53.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl53.Text = "LabelControl53"
        Me.txt_Money_Cas.Location = New System.Drawing.Point(916, 28)
        Me.txt_Money_Cas.Name = "txt_Money_Cas"
        Me.txt_Money_Cas.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl55.Location = New System.Drawing.Point(8, 234)
        Me.LabelControl55.Name = "LabelControl55"
        Me.LabelControl55.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl55.Text = "LabelControl55"
        Me.LabelControl54.Location = New System.Drawing.Point(144, 234)
        Me.LabelControl54.Name = "LabelControl54"
        Me.LabelControl54.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl54.Text = "LabelControl54"
        Me.txt_Money_Chang.Location = New System.Drawing.Point(280, 234)
        Me.txt_Money_Chang.Name = "txt_Money_Chang"
        Me.txt_Money_Chang.Size = New System.Drawing.Size(150, 24)
        Me.txt_Money_Credit.Location = New System.Drawing.Point(436, 234)
        Me.txt_Money_Credit.Name = "txt_Money_Credit"
        Me.txt_Money_Credit.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl56.Location = New System.Drawing.Point(592, 234)
        Me.LabelControl56.Name = "LabelControl56"
        Me.LabelControl56.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl56.Text = "LabelControl56"
        Me.ShowPriceSaleToolStripMenuItem.Name = "ShowPriceSaleToolStripMenuItem"
        Me.ShowPriceSaleToolStripMenuItem.Text = "ShowPriceSale"
        Me.Lbl_Old_Recive_Money_Cas.Location = New System.Drawing.Point(728, 234)
        Me.Lbl_Old_Recive_Money_Cas.Name = "Lbl_Old_Recive_Money_Cas"
        Me.Lbl_Old_Recive_Money_Cas.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_Old_Recive_Money_Cas.Text = "Old Recive Money Cas"
        Me.Btn_Confirm.Location = New System.Drawing.Point(864, 234)
        Me.Btn_Confirm.Name = "Btn_Confirm"
        Me.Btn_Confirm.Size = New System.Drawing.Size(120, 30)
        Me.Btn_Confirm.Text = "RECEIPET ออกใบเสร็จรับเงิน"
        Me.ContextMenuStrip5_Confirm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem5_Delivery_Note, Me.Btn_CutStock_1, Me.PrintPostพมพใบปะหนากลองสงสนคาToolStripMenuItem})
        Me.ContextMenuStrip5_Confirm.Name = "ContextMenuStrip5_Confirm"
        Me.ToolStripMenuItem5_Delivery_Note.Name = "ToolStripMenuItem5_Delivery_Note"
        Me.ToolStripMenuItem5_Delivery_Note.Text = "ToolStripMenuItem5 Delivery Note"
        Me.Btn_CutStock_1.Name = "Btn_CutStock_1"
        Me.Btn_CutStock_1.Text = "CutStock 1"
        Me.PrintPostพมพใบปะหนากลองสงสนคาToolStripMenuItem.Name = "PrintPostพมพใบปะหนากลองสงสนคาToolStripMenuItem"
        Me.PrintPostพมพใบปะหนากลองสงสนคาToolStripMenuItem.Text = "PrintPostพมพใบปะหนากลองสงสนคา"
        Me.ColumnHeader54.Text = "ColumnHeader54"
        Me.ColumnHeader54.Width = 100
        Me.XtraTabPage11.Controls.Add(Me.ListView4)
        Me.XtraTabPage11.Controls.Add(Me.Lbl_Cus_Point_Show)
        Me.XtraTabPage11.Controls.Add(Me.Lbl_แต้ม2)
        Me.XtraTabPage11.Controls.Add(Me.Lbl_แต้มสะสม)
        Me.XtraTabPage11.Controls.Add(Me.LabelControl58)
        Me.XtraTabPage11.Controls.Add(Me.LabelControl59)
        Me.XtraTabPage11.Controls.Add(Me.LabelControl60)
        Me.XtraTabPage11.Controls.Add(Me.Lbl_Cus_Group)
        Me.XtraTabPage11.Controls.Add(Me.LabelControl62)
        Me.XtraTabPage11.Controls.Add(Me.LabelControl63)
        Me.XtraTabPage11.Controls.Add(Me.Combo_BK_Detail)
        Me.XtraTabPage11.Controls.Add(Me.LabelControl61)
        Me.XtraTabPage11.Controls.Add(Me.Combo_Credit_Card)
        Me.XtraTabPage11.Controls.Add(Me.Combo_Username)
        Me.XtraTabPage11.Controls.Add(Me.Lbl_Username)
        Me.XtraTabPage11.Controls.Add(Me.Chk_Open_Date)
        Me.XtraTabPage11.Controls.Add(Me.Btn_Package)
        Me.XtraTabPage11.Name = "XtraTabPage11"
        Me.XtraTabPage11.Text = "XtraTabPage11"
        Me.ListView4.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader57, Me.ColumnHeader58, Me.ColumnHeader59, Me.ColumnHeader60, Me.ColumnHeader61, Me.ColumnHeader62, Me.ColumnHeader63, Me.ColumnHeader55, Me.ColumnHeader56, Me.ColumnHeader64, Me.ColumnHeader65, Me.ColumnHeader66, Me.ColumnHeader67, Me.ColumnHeader68})
        Me.ListView4.FullRowSelect = True
        Me.ListView4.View = System.Windows.Forms.View.Details
        Me.ListView4.Location = New System.Drawing.Point(8, 8)
        Me.ListView4.Name = "ListView4"
        Me.ListView4.Size = New System.Drawing.Size(640, 200)
        Me.ColumnHeader57.Text = "ColumnHeader57"
        Me.ColumnHeader57.Width = 100
        Me.ColumnHeader58.Text = "ColumnHeader58"
        Me.ColumnHeader58.Width = 100
        Me.ColumnHeader59.Text = "ColumnHeader59"
        Me.ColumnHeader59.Width = 100
        Me.ColumnHeader60.Text = "ColumnHeader60"
        Me.ColumnHeader60.Width = 100
        Me.ColumnHeader61.Text = "ColumnHeader61"
        Me.ColumnHeader61.Width = 100
        Me.ColumnHeader62.Text = "ColumnHeader62"
        Me.ColumnHeader62.Width = 100
        Me.ColumnHeader63.Text = "ColumnHeader63"
        Me.ColumnHeader63.Width = 100
        Me.ColumnHeader55.Text = "ColumnHeader55"
        Me.ColumnHeader55.Width = 100
        Me.ColumnHeader56.Text = "ColumnHeader56"
        Me.ColumnHeader56.Width = 100
        Me.Lbl_Cus_Point_Show.Location = New System.Drawing.Point(654, 8)
        Me.Lbl_Cus_Point_Show.Name = "Lbl_Cus_Point_Show"
        Me.Lbl_Cus_Point_Show.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_Cus_Point_Show.Text = "Cus Point Show"
        Me.Lbl_แต้ม2.Location = New System.Drawing.Point(790, 8)
        Me.Lbl_แต้ม2.Name = "Lbl_แต้ม2"
        Me.Lbl_แต้ม2.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_แต้ม2.Text = "แต้ม2"
        Me.Lbl_แต้มสะสม.Location = New System.Drawing.Point(926, 8)
        Me.Lbl_แต้มสะสม.Name = "Lbl_แต้มสะสม"
        Me.Lbl_แต้มสะสม.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_แต้มสะสม.Text = "แต้มสะสม"
        Me.LabelControl58.Location = New System.Drawing.Point(8, 214)
        Me.LabelControl58.Name = "LabelControl58"
        Me.LabelControl58.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl58.Text = "LabelControl58"
        Me.LabelControl59.Location = New System.Drawing.Point(144, 214)
        Me.LabelControl59.Name = "LabelControl59"
        Me.LabelControl59.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl59.Text = "LabelControl59"
        Me.LabelControl60.Location = New System.Drawing.Point(280, 214)
        Me.LabelControl60.Name = "LabelControl60"
        Me.LabelControl60.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl60.Text = "LabelControl60"
        Me.Lbl_Cus_Group.Location = New System.Drawing.Point(416, 214)
        Me.Lbl_Cus_Group.Name = "Lbl_Cus_Group"
        Me.Lbl_Cus_Group.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_Cus_Group.Text = "Cus Group"
        Me.LabelControl62.Location = New System.Drawing.Point(552, 214)
        Me.LabelControl62.Name = "LabelControl62"
        Me.LabelControl62.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl62.Text = "LabelControl62"
        Me.ColumnHeader64.Text = "ColumnHeader64"
        Me.ColumnHeader64.Width = 100
        Me.ColumnHeader65.Text = "ColumnHeader65"
        Me.ColumnHeader65.Width = 100
        Me.ColumnHeader66.Text = "ColumnHeader66"
        Me.ColumnHeader66.Width = 100
        Me.ColumnHeader67.Text = "ColumnHeader67"
        Me.ColumnHeader67.Width = 100
        Me.ColumnHeader68.Text = "ColumnHeader68"
        Me.ColumnHeader68.Width = 100
        Me.ContextMenuStrip4_PK.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStrip_Delete_PK})
        Me.ContextMenuStrip4_PK.Name = "ContextMenuStrip4_PK"
        Me.ToolStrip_Delete_PK.Name = "ToolStrip_Delete_PK"
        Me.ToolStrip_Delete_PK.Text = "Delete PK"
        Me.LabelControl63.Location = New System.Drawing.Point(688, 214)
        Me.LabelControl63.Name = "LabelControl63"
        Me.LabelControl63.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl63.Text = "LabelControl63"
        Me.Combo_BK_Detail.Items.AddRange(New Object() {"ต้นทุนรับเข้าจำนวนสินค้า", "ต้นทุนค่าแรงหรือค่าบริการอื่น"})
        Me.Combo_BK_Detail.Location = New System.Drawing.Point(824, 214)
        Me.Combo_BK_Detail.Name = "Combo_BK_Detail"
        Me.Combo_BK_Detail.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl61.Location = New System.Drawing.Point(980, 214)
        Me.LabelControl61.Name = "LabelControl61"
        Me.LabelControl61.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl61.Text = "LabelControl61"
        Me.Combo_Credit_Card.Location = New System.Drawing.Point(8, 244)
        Me.Combo_Credit_Card.Name = "Combo_Credit_Card"
        Me.Combo_Credit_Card.Size = New System.Drawing.Size(150, 24)
        Me.Combo_Credit_Card.Visible = False
        Me.Combo_Username.Location = New System.Drawing.Point(164, 244)
        Me.Combo_Username.Name = "Combo_Username"
        Me.Combo_Username.Size = New System.Drawing.Size(150, 24)
        Me.Lbl_Username.Location = New System.Drawing.Point(320, 244)
        Me.Lbl_Username.Name = "Lbl_Username"
        Me.Lbl_Username.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_Username.Text = "Username"
        Me.Chk_Open_Date.Location = New System.Drawing.Point(456, 244)
        Me.Chk_Open_Date.Name = "Chk_Open_Date"
        Me.Chk_Open_Date.Size = New System.Drawing.Size(140, 24)
        Me.Chk_Open_Date.Text = "Open Date"
        Me.Btn_Package.Location = New System.Drawing.Point(602, 244)
        Me.Btn_Package.Name = "Btn_Package"
        Me.Btn_Package.Size = New System.Drawing.Size(120, 30)
        Me.Btn_Package.Text = "Package"
        Me.ContextMenuStrip_identify.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ServivseToolStripMenuItem, Me.PackToolStripMenuItem, Me.Btn_Search_Prd})
        Me.ContextMenuStrip_identify.Name = "ContextMenuStrip_identify"
        Me.ServivseToolStripMenuItem.Name = "ServivseToolStripMenuItem"
        Me.ServivseToolStripMenuItem.Text = "Servivse"
        Me.XtraTabPage12.Controls.Add(Me.GroupControl12)
        Me.XtraTabPage12.Name = "XtraTabPage12"
        Me.XtraTabPage12.Text = "XtraTabPage12"
        Me.GroupControl12.Controls.Add(Me.Combo_BK_Name)
        Me.GroupControl12.Controls.Add(Me.Txt_BK_Number)
        Me.GroupControl12.Controls.Add(Me.LabelControl65)
        Me.GroupControl12.Controls.Add(Me.LabelControl66)
        Me.GroupControl12.Controls.Add(Me.Lbl_User_Sale)
        Me.GroupControl12.Controls.Add(Me.LabelControl17)
        Me.GroupControl12.Controls.Add(Me.CheckButton5)
        Me.GroupControl12.Controls.Add(Me.DateTimePicker2_Receipet)
        Me.GroupControl12.Controls.Add(Me.LabelControl12)
        Me.GroupControl12.Controls.Add(Me.LabelControl13)
        Me.GroupControl12.Controls.Add(Me.LabelControl47)
        Me.GroupControl12.Controls.Add(Me.LabelControl49)
        Me.GroupControl12.Controls.Add(Me.LabelControl50)
        Me.GroupControl12.Controls.Add(Me.LabelControl52)
        Me.GroupControl12.Controls.Add(Me.LabelControl64)
        Me.GroupControl12.Controls.Add(Me.LabelControl68)
        Me.GroupControl12.Controls.Add(Me.LabelControl69)
        Me.GroupControl12.Controls.Add(Me.LabelControl71)
        Me.GroupControl12.Controls.Add(Me.LabelControl72)
        Me.GroupControl12.Controls.Add(Me.LabelControl74)
        Me.GroupControl12.Location = New System.Drawing.Point(8, 8)
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.Size = New System.Drawing.Size(1140, 118)
        Me.GroupControl12.Text = "GroupControl12"
        Me.Combo_BK_Name.Items.AddRange(New Object() {"ขายสินค้าทั่วไป", "รับเหมาโครงการ"})
        Me.Combo_BK_Name.Location = New System.Drawing.Point(8, 28)
        Me.Combo_BK_Name.Name = "Combo_BK_Name"
        Me.Combo_BK_Name.Size = New System.Drawing.Size(150, 24)
        Me.Txt_BK_Number.Location = New System.Drawing.Point(164, 28)
        Me.Txt_BK_Number.Name = "Txt_BK_Number"
        Me.Txt_BK_Number.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl65.Location = New System.Drawing.Point(320, 28)
        Me.LabelControl65.Name = "LabelControl65"
        Me.LabelControl65.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl65.Text = "LabelControl65"
        Me.LabelControl66.Location = New System.Drawing.Point(456, 28)
        Me.LabelControl66.Name = "LabelControl66"
        Me.LabelControl66.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl66.Text = "LabelControl66"
        Me.Lbl_User_Sale.Location = New System.Drawing.Point(592, 28)
        Me.Lbl_User_Sale.Name = "Lbl_User_Sale"
        Me.Lbl_User_Sale.Size = New System.Drawing.Size(130, 20)
        Me.Lbl_User_Sale.Text = "User Sale"
        Me.LabelControl17.Location = New System.Drawing.Point(728, 28)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl17.Text = "LabelControl17"
        Me.CheckButton5.Location = New System.Drawing.Point(864, 28)
        Me.CheckButton5.Name = "CheckButton5"
        Me.CheckButton5.Size = New System.Drawing.Size(110, 30)
        Me.CheckButton5.Text = "CheckButton5"
        Me.PackToolStripMenuItem.Name = "PackToolStripMenuItem"
        Me.PackToolStripMenuItem.Text = "Pack"
        Me.Btn_Search_Prd.Name = "Btn_Search_Prd"
        Me.Btn_Search_Prd.Text = "Search Prd"
        Me.DateTimePicker2_Receipet.Location = New System.Drawing.Point(980, 28)
        Me.DateTimePicker2_Receipet.Name = "DateTimePicker2_Receipet"
        Me.DateTimePicker2_Receipet.Size = New System.Drawing.Size(150, 24)
        Me.LabelControl12.Location = New System.Drawing.Point(8, 64)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl12.Text = "LabelControl12"
        Me.LabelControl13.Location = New System.Drawing.Point(144, 64)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl13.Text = "LabelControl13"
        Me.LabelControl47.Location = New System.Drawing.Point(280, 64)
        Me.LabelControl47.Name = "LabelControl47"
        Me.LabelControl47.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl47.Text = "LabelControl47"
        Me.LabelControl49.Location = New System.Drawing.Point(416, 64)
        Me.LabelControl49.Name = "LabelControl49"
        Me.LabelControl49.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl49.Text = "LabelControl49"
        Me.LabelControl50.Location = New System.Drawing.Point(552, 64)
        Me.LabelControl50.Name = "LabelControl50"
        Me.LabelControl50.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl50.Text = "LabelControl50"
        Me.LabelControl52.Location = New System.Drawing.Point(688, 64)
        Me.LabelControl52.Name = "LabelControl52"
        Me.LabelControl52.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl52.Text = "LabelControl52"
        Me.LabelControl64.Location = New System.Drawing.Point(824, 64)
        Me.LabelControl64.Name = "LabelControl64"
        Me.LabelControl64.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl64.Text = "LabelControl64"
        Me.LabelControl68.Location = New System.Drawing.Point(960, 64)
        Me.LabelControl68.Name = "LabelControl68"
        Me.LabelControl68.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl68.Text = "LabelControl68"
        Me.LabelControl69.Location = New System.Drawing.Point(8, 90)
        Me.LabelControl69.Name = "LabelControl69"
        Me.LabelControl69.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl69.Text = "LabelControl69"
        Me.LabelControl71.Location = New System.Drawing.Point(144, 90)
        Me.LabelControl71.Name = "LabelControl71"
        Me.LabelControl71.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl71.Text = "LabelControl71"
        Me.LabelControl72.Location = New System.Drawing.Point(280, 90)
        Me.LabelControl72.Name = "LabelControl72"
        Me.LabelControl72.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl72.Text = "LabelControl72"
        Me.LabelControl74.Location = New System.Drawing.Point(416, 90)
        Me.LabelControl74.Name = "LabelControl74"
        Me.LabelControl74.Size = New System.Drawing.Size(130, 20)
        Me.LabelControl74.Text = "LabelControl74"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1198, 760)
        Me.Controls.Add(Me.GroupControl6)
        Me.Controls.Add(Me.XtraTabControl2)
        Me.Controls.Add(Me.PanelControl5)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.SplitterControl1)
        Me.Controls.Add(Me.PanelControl7)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.XtraTabControl3)
        Me.Name = "frm_New_Sale"
        Me.Text = "frm_New_Sale"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
