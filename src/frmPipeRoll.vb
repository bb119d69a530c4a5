' Declares the controls and constants behind a pipe-rolling production form built on a DevExpress
' XtraForm. The controls include date pickers, a process-type combo box, split and panel
' containers, a picture box, the roll spec and roll step grids with their button, combo and text
' columns, and a template context menu. Every control is declared WithEvents, so Handles clauses
' in the class can bind to its events. The designer attribute lets the Windows Forms designer own
' these declarations. The Thai and short literal constants are kept in one place so that matching
' and saving use identical text.
Imports System.Data.SqlClient
Imports System.Net.Http
Imports Newtonsoft.Json.Linq
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports Telerik.ReportViewer.WinForms
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPipeRoll
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Production date picker; the start and end time pickers further down are separate controls,
    ''' so nothing here keeps the three values consistent with each other.
    ''' </summary>
    Friend WithEvents DateTime_production_date As DateTimePicker
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A plain WinForms ComboBox rather than a DevExpress editor, so its selection is read through
    ''' SelectedItem or Text.
    ''' </summary>
    Friend WithEvents Combo_process_type As ComboBox
    Friend WithEvents DateTime_end_time As DateTimePicker
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTime_start_time As DateTimePicker
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents SplitContainerControl3 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents SplitterControl2 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbl_customer_name As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Grid for roll specifications; it is one of the grids the template context menu can act on.
    ''' </summary>
    Friend WithEvents DataGridView3_roll_spec As DataGridView
    ''' <summary>
    ''' Grid for roll steps, the second grid the template menu can target.
    ''' </summary>
    Friend WithEvents DataGridView4_roll_step As DataGridView
    Friend WithEvents Column4 As DataGridViewButtonColumn
    Friend WithEvents Column7 As DataGridViewButtonColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewButtonColumn2 As DataGridViewButtonColumn
    Friend WithEvents DataGridViewButtonColumn3 As DataGridViewButtonColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' The two items below give one template entry per grid, and CurrentRollTemplateMenuGrid
    ''' records which grid opened the menu.
    ''' </summary>
    Friend WithEvents ContextMenuStrip_ad_update_template As ContextMenuStrip
    Friend WithEvents btn_ad_update_template_roll_spec As ToolStripMenuItem
    Friend WithEvents btn_ad_update_template_roll_step As ToolStripMenuItem
    Friend WithEvents Column1 As DataGridViewButtonColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' As a DataGridViewComboBoxColumn, any cell value not found in its item list or data source
    ''' raises the grid's DataError event.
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
    ''' <summary>
    ''' Despite its name, this is declared as a text box column, so its cells accept free text and
    ''' offer no dropdown.
    ''' </summary>
    Friend WithEvents DataGridViewComboBoxColumnSourceInput As DataGridViewTextBoxColumn
    ''' <summary>
    ''' A real combo column, so cell values must match its items just as they must for
    ''' ColumnLocation.
    ''' </summary>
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
    ''' Thai process-type literal, kept as one constant so every comparison uses identical
    ''' characters; any edit changes what text matches.
    ''' </summary>
    Private Const RollProcessType As String = "รีดลดขนาด"
    ''' <summary>
    ''' Two-letter document prefix, used as it stands.
    ''' </summary>
    Private Const RollDocPrefix As String = "RM"
    ''' <summary>
    ''' Thai production work-type literal, kept separate from RollProcessType even though both
    ''' describe rolling.
    ''' </summary>
    Private Const ProductionWorkTypeRoll As String = "งานรีด"

    ''' <summary>
    ''' One of the two order-source literals, for production made against a customer order; it is
    ''' compared as exact text.
    ''' </summary>
    Private Const OrderSourceCustomerOrder As String = "ผลิตตามออเดอร์ลูกค้า"
    ''' <summary>
    ''' The stock-production counterpart of OrderSourceCustomerOrder; the two must stay distinct
    ''' strings so the sources can be told apart.
    ''' </summary>
    Private Const OrderSourceStock As String = "ผลิตเข้าเก็บสต็อก"

    ' เก็บข้อมูลลูกค้าของออเดอร์ที่ถูกอ้างอิง
    ' เพื่อป้องกันการเปลี่ยนลูกค้า และใช้เป็น fallback ระหว่างอัปเดตฟอร์ม
    ' เก็บรหัสลูกค้าสต็อก สำหรับผลิตเข้าเก็บสต็อก
    ' เก็บวันที่ต้องส่งจากออเดอร์ เพื่อเติมอัตโนมัติเมื่อเปิดหน้าใบผลิต
    ' เก็บ ID ของ source_document ที่ผู้ใช้เลือก เพื่อ preselect เวลาแก้ไข
    ' ธง guard ไม่ให้ async load source_document เขียนทับค่าที่ผู้ใช้เพิ่งเลือก
    ' เก็บประเภทแหล่งการผลิตครั้งล่าสุด เพื่ออัปเดต state ได้ถูกต้อง

    ' เก็บคลังแต่ละรายการจาก tb_location เพื่อ fallback เวลาแถวเก่าไม่มี warehouse_location_id
    ' เก็บตำแหน่งแถวที่เปิดเมนู right-click อยู่

    ' เก็บตำแหน่งแถวที่เปิดเมนู right-click อยู่

    ' เก็บ DataGridView ที่เปิดเมนูแม่แบบอยู่ เพื่อใช้เพิ่ม/ลบ column เดียวกัน
    Private CurrentRollTemplateMenuGrid As DataGridView

    ' ใช้เก็บ pipe_po_id ของแถวปลายทางที่คลิกดูรูป เพื่อให้ผู้ใช้เห็นว่ารูปและข้อมูลเป็นคนละท่อ

    ' เก็บตัวเลือกที่ cascade ตามเครื่องจักร เพื่อให้กดเมนูแล้ว dropdown ในแถวเปลี่ยนทันที

    ' แถว placeholder เป็น UI ชั่วคราว ไม่ใช่ข้อมูลจริง จึงต้องลบก่อนคำนวณหรือบันทึก
    Private Const InputPickerRowText As String = "คลิกปุ่ม ... เพื่อเพิ่มท่อเหล็กต้นทาง"
    ''' <summary>
    ''' Placeholder text for the destination grid, the counterpart of InputPickerRowText; the two
    ''' differ only in their final word.
    ''' </summary>
    Private Const OutputPickerRowText As String = "คลิกปุ่ม ... เพื่อเพิ่มท่อเหล็กปลายทาง"
    '---------------------------------------------------------------------------

End Class
