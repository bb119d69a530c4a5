' Declares the designer-managed fields of a DevExpress XtraForm, which Visual Basic merges across
' partial class files, and adds five private string fields.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_New_Sale
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, any method with a matching Handles clause is attached
    ''' to the control, and assigning a new control to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents LabelControl75 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_New_Product As ToolStripMenuItem
    Friend WithEvents Combo_Remark As ComboBox
    Friend WithEvents Chk_Print_Remark_to_Receipe As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Btn_ToolStrip_Colum_resiz As ToolStripMenuItem
    Friend WithEvents Vat_Type As ComboBox
    Friend WithEvents PrintDialog1 As PrintDialog
    Friend WithEvents Group_Pic_Scan_items As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Picture_Scan_items As PictureBox
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents PreviewToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl

    ''' <summary>
    ''' Each of these strings stays Nothing until it is assigned.
    ''' </summary>
    Private Chk_5 As String
    Private Chk_7 As String
    Private Chk_8 As String
    Private Chk_9 As String
    Private Shop_persen_profit As String
End Class
