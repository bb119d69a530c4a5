' Designer-generated half of a DevExpress XtraForm that declares the form's controls as Friend
' WithEvents fields. Event handlers elsewhere in the class can attach to them with Handles
' clauses, and other code in the same assembly can read or set them directly.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_New_Product
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Combo_Grub_Name As ComboBox
    Friend WithEvents lBL_Grub_ID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CheckButton4 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Combo_Type_Prd As ComboBox
    Friend WithEvents Txt_Price_Sale_Unit As TextBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    ''' <summary>
    ''' Menu items are stored as fields like the form's other controls, so their Click events can be
    ''' handled the same way.
    ''' </summary>
    Friend WithEvents Btn_CreateID As ToolStripMenuItem
    Friend WithEvents Btn_Ad_Search_Prd As ToolStripMenuItem

End Class
