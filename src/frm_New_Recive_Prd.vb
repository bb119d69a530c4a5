' Declares part of a DevExpress XtraForm: the controls that the form's other partial parts can
' reach and wire to events.
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraTabbedMdi
Imports DevExpress.XtraBars

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_New_Recive_Prd
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets any code in the assembly use these controls and lets this class
    ''' attach handlers to them through Handles clauses; each field stays Nothing until something
    ''' assigns it.
    ''' </summary>
    Friend WithEvents CheckButton7 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ColumnHeader32 As System.Windows.Forms.ColumnHeader
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Vat_Type As System.Windows.Forms.ComboBox
    Friend WithEvents Txt_Cos_Ex_Vat As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Discount As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_RCV_Remark As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents PanelControl_price_cost As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel_price_cost As System.Windows.Forms.Panel
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStrip_print_Barcode As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Declared with Dim inside a class, so it is private to this form and starts as Nothing until
    ''' assigned.
    ''' </summary>
    Dim Chk_15 As String
End Class
