Imports DevExpress.XtraSplashScreen

Partial Class Ad_New_Jumnum
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents Btn_Ad_Level As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader16 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader17 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Btn_Delete_List_Level As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Btn_Exit As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Btn_New_Level As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Btn_Print_Reciepet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColumnHeader18 As System.Windows.Forms.ColumnHeader
    Friend WithEvents CheckButton1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Btn_Out_Off_Bill_Exit As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents ContextMenuStrip1_Btn_Out_OFF As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Btn_Out_OFF_Print As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BtnSearch As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents ContextMenuStrip1_Scan_Card As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Btn_Scan_Card As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Btn_Save_Update As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Btn_Out_OFF As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Btn_Cancel_Contract As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Txt_Unlong As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl

    Private WithEvents SplashScreenManager1 As SplashScreenManager
    Friend WithEvents ColumnHeader19 As ColumnHeader
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Type_Dok As ComboBox
    Friend WithEvents Btn_Reset As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Btn_Reduction As ToolStripMenuItem
    Friend WithEvents Btn_Reduction_ad As ToolStripMenuItem
    Friend WithEvents Btn_Reduction_List As ToolStripMenuItem
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents ToggleSwitch1 As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents Lbl_Code_ID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Prd_IMEI_Serieal As TextBox
    Friend WithEvents Txt_Prd_id As TextBox
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Qty_Day As TextBox
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Bath_Day As TextBox
    Friend WithEvents Txt_Persen_Price As TextBox
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_Select_PriceSV As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Alert_Day As TextBox
    Friend WithEvents GroupBox3_Price_Service As GroupBox
    Friend WithEvents Txt_Prd_Price As TextBox
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
End Class
