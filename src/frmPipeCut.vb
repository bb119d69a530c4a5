' Declares part of the pipe-cut form, a DevExpress XtraForm, as WithEvents control fields plus a
' few private text constants. Because the fields are WithEvents, handlers elsewhere in the partial
' class can attach with Handles clauses. The declared controls include a tab control with two
' pages, group boxes, a splitter, customer-name and order-source inputs, and grid columns of
' button, text and combo-box types. The constants give one shared literal for the order-source
' choices, the cut work type and the picker-row prompts.
Imports System.ComponentModel
Imports Newtonsoft.Json
Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPipeCut
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring this menu item WithEvents lets its Click handler be written with a Handles clause
    ''' instead of being wired by AddHandler.
    ''' </summary>
    Friend WithEvents btn_delete_item_output As ToolStripMenuItem
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents txt_customer_name As TextBox
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl_customer_order_number As DevExpress.XtraEditors.LabelControl
    Friend WithEvents combo_order_source As ComboBox
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Column1 and DataGridViewButtonColumn1 are button columns, and a DataGridViewColumn raises no
    ''' click event of its own. Presses on their cells reach code through the owning grid's cell
    ''' events, such as CellContentClick.
    ''' </summary>
    Friend WithEvents Column1 As DataGridViewButtonColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' A combo-box column's cells show only values that are in that column's item list or data
    ''' source.
    ''' </summary>
    Friend WithEvents ColumnLocation As DataGridViewComboBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents ColumnPipeTypeInput As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column15 As DataGridViewTextBoxColumn
    Friend WithEvents Column12 As DataGridViewTextBoxColumn
    Friend WithEvents Column13 As DataGridViewTextBoxColumn
    Friend WithEvents Column14 As DataGridViewTextBoxColumn
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewButtonColumn1 As DataGridViewButtonColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewComboBoxColumnSourceInput As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn1 As DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumnPipeTypeOutput As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn

    ''' <summary>
    ''' These constants are compiled into each place that uses them. Editing the text here changes
    ''' all of those uses at once, but it does not change any matching text kept outside this class.
    ''' </summary>
    Private Const OrderSourceCustomerOrder As String = "ผลิตตามออเดอร์ลูกค้า"
    ''' <summary>
    ''' These are Const rather than ReadOnly fields, so they can also serve as Select Case arms and
    ''' as attribute arguments.
    ''' </summary>
    Private Const OrderSourceStock As String = "ผลิตเข้าเก็บสต็อก"
    Private Const ProductionWorkTypeCut As String = "งานตัด"

    ''' <summary>
    ''' Changing this text changes every use of these constants together, because each use refers to
    ''' this declaration.
    ''' </summary>
    Private Const InputPickerRowText As String = "คลิกปุ่ม ... เพื่อเพิ่มท่อเหล็กต้นทาง"
    ''' <summary>
    ''' The input and output prompts are separate constants, so either one can be reworded without
    ''' affecting the other.
    ''' </summary>
    Private Const OutputPickerRowText As String = "คลิกปุ่ม ... เพื่อเพิ่มท่อเหล็กปลายทาง"

End Class
