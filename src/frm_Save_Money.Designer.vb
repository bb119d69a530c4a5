<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Save_Money
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Btn_Quotation_Save_Preview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label23 As Label
    Friend WithEvents Txt_Bil_ID_Print As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents Btn_Select_Cus As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As Label
    Friend WithEvents Btn_Select_Book As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Txt_Bil_ID As TextBox
    Friend WithEvents Btn_Select_Shop As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label3 As Label
    Friend WithEvents Combo_CusName As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Combo_BookName As ComboBox
    Friend WithEvents Lbl_Customer_Deler As Label
    Friend WithEvents Combo_ShopName As ComboBox
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents NavigationFrame1 As DevExpress.XtraBars.Navigation.NavigationFrame
    Friend WithEvents NavigationPage1 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents Txt_Shop_Name As TextBox
    Friend WithEvents Txt_Shop_Add As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Lbl_Shop_ID As Label
    Friend WithEvents NavigationPage2 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents Txt_Book_ID As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Txt_BookName As TextBox
    Friend WithEvents NavigationPage3 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Txt_CusAdd As TextBox
    Friend WithEvents Txt_CusName As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Lbl_Cus_ID As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents NavigationFrame2 As DevExpress.XtraBars.Navigation.NavigationFrame
    Friend WithEvents NavigationPage4 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents Lbl_EmRCV As Label
    Friend WithEvents Combo_Approve As ComboBox
    Friend WithEvents Combo_EmRCV As ComboBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Txt_Remark_Bil As TextBox
    Friend WithEvents Combo_EmCheck As ComboBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents NavigationPage5 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents Txt_M_BankName As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Combo_M_BookName As ComboBox
    Friend WithEvents Chk_Cash As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label18 As Label
    Friend WithEvents Txt_M_BookNumber As TextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents Chk_Check_credit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Chk_Oln As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Lbl_M_BookNumber As Label
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents Label19 As Label
    Friend WithEvents NavigationPage7 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label22 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Combo_Print_Bil_RCV As ComboBox
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SplitterControl2 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Btn_Save As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents Lbl_Total_Qty As Label
    Friend WithEvents Txt_Total_Qty As TextBox
    Friend WithEvents Lbl_Total_Price As Label
    Friend WithEvents Txt_Total_Price As TextBox
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Column_AdRows As DataGridViewButtonColumn
    Friend WithEvents Column_DeleteRows As DataGridViewButtonColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Combobox_Group As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Combobox_Unit As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Txt_Detail As TextBox
    Friend WithEvents Btn_Select_Detail As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Txt_Group As TextBox
    Friend WithEvents Btn_Select_Group As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Txt_Type_M As TextBox
    Friend WithEvents Btn_Ad As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Txt_Remark As TextBox
    Friend WithEvents Txt_Price As TextBox
    Friend WithEvents Txt_Qty As TextBox
    Friend WithEvents Txt_Unit As TextBox

    Private Chk_10 As String
    Private Bil_Status As String
    Private Bil_Remark As String
End Class
