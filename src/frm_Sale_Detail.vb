' Declares, as the designer half of a partial form class built on the DevExpress XtraForm, the
' controls of a sale detail screen. It mixes standard WinForms text boxes, combo boxes, list
' views, a grid and a date picker with DevExpress labels, a group control, a tab page and a check
' box. Each control is a Friend WithEvents field, so other code in the assembly can reach it, and
' methods of the class can bind its events with Handles clauses.
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports ElvoVio._0._0.frm_Main
Imports ElvoVio._0._0.frm_Sale_S_N
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Sale_Detail
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control to one moves every
    ''' Handles-bound handler to the new instance, and setting it to Nothing detaches them.
    ''' </summary>
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Totals such as this one use the standard TextBox rather than a DevExpress editor, so their
    ''' values arrive as strings in Text that callers must parse before any arithmetic.
    ''' </summary>
    Friend WithEvents Txt_Total_DiscountNex As TextBox
    Friend WithEvents Txt_Vat As TextBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Total_Qty As TextBox
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Total_SaleNex_Ex_Vat As TextBox
    Friend WithEvents Lbl_shp_Address2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_E_point As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Visual Basic accepts Thai letters in identifiers, so code that refers to these labels must
    ''' spell them exactly as declared.
    ''' </summary>
    Friend WithEvents Lbl_แต้ม As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_รวมแต้ม As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Cascear As TextBox
    Friend WithEvents Txt_PC_name As TextBox
    Friend WithEvents Lbl_Money As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Money_Credid As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Money_Chang As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' ListView5_SN follows the same rule: its SubItems indexes follow the order of its column
    ''' headers.
    ''' </summary>
    Friend WithEvents ListView5_SN As ListView
    Friend WithEvents ColumnHeader10 As ColumnHeader
    Friend WithEvents ColumnHeader11 As ColumnHeader
    Friend WithEvents ColumnHeader51 As ColumnHeader
    Friend WithEvents ColumnHeader12 As ColumnHeader
    Friend WithEvents PrintSerailNumberพมพเอกสารประกอบซเรยลToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' ListView2 follows the same rule: its SubItems indexes follow the order of its column
    ''' headers.
    ''' </summary>
    Friend WithEvents ListView2 As ListView
    Friend WithEvents ColumnHeader18 As ColumnHeader
    Friend WithEvents ColumnHeader19 As ColumnHeader
    Friend WithEvents ColumnHeader20 As ColumnHeader
    Friend WithEvents ColumnHeader64 As ColumnHeader
    Friend WithEvents ColumnHeader65 As ColumnHeader
    Friend WithEvents ColumnHeader66 As ColumnHeader
    Friend WithEvents ColumnHeader67 As ColumnHeader
    Friend WithEvents ColumnHeader68 As ColumnHeader
    Friend WithEvents Lbl_U_point As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker2_Receipet As DateTimePicker
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_BK_Detail As ComboBox
    Friend WithEvents LabelControl61 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' The payment fields listed after this GroupControl are separate fields, so whether they sit
    ''' inside the group depends on each control's Parent, not on the order in which they are
    ''' declared.
    ''' </summary>
    Friend WithEvents Group_Recive_Monney As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Lbl_Credit_Card As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Credit_Monney As TextBox
    Friend WithEvents Txt_Cas_Monney As TextBox
    Friend WithEvents Combo_Credit_Card As ComboBox
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Time_Date As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Chk_Print_Remark_to_Receipe As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Lbl_Remark_Bill As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Vat_Type As ComboBox
    ''' <summary>
    ''' Txt_Bil_Head1 is declared as a ComboBox despite its prefix, so code that reads it must use
    ''' ComboBox members such as Text or SelectedItem.
    ''' </summary>
    Friend WithEvents Txt_Bil_Head1 As ComboBox

End Class
