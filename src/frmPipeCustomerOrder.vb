' A Windows form built on a DevExpress XtraForm for entering a pipe customer order. It has header
' fields for order number, date and customer, and two tabs for order details and for delivery and
' payment. It also holds an item grid with a right-click menu, and price, discount and VAT total
' boxes. Other code in the assembly can set three Friend fields to choose between adding and
' editing a record. The constructor builds the controls, and Dispose frees the component container
' before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmPipeCustomerOrder
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because each control field is declared WithEvents, handlers with a Handles clause attach
    ''' automatically, and assigning a different control to the field moves those handlers to the
    ''' new control.
    ''' </summary>
    Friend WithEvents Lbl_Title As Label
    Friend WithEvents GroupBox3 As GroupBox
    ''' <summary>
    ''' ButtonEdit is a DevExpress text editor with embedded buttons, so this box and the customer
    ''' code box can raise button-click events as well as take typed text.
    ''' </summary>
    Friend WithEvents txt_customer_order_number As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTime_customer_order_date As DateTimePicker
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_customer_name As TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_customer_code As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Combo_order_status As ComboBox
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_order_remark As TextBox
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_customer_reference_no As TextBox
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Combo_payment_status As ComboBox
    Friend WithEvents Combo_payment_type As ComboBox
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_credit_days As TextBox
    Friend WithEvents DateTime_due_date As DateTimePicker
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_customer_order_phone As TextBox
    Friend WithEvents txt_delivery_address As TextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_customer_order_contact As TextBox
    Friend WithEvents DateTime_required_date As DateTimePicker
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' CheckButton is a DevExpress toggle button, so it keeps a checked state between clicks,
    ''' unlike a plain button.
    ''' </summary>
    Friend WithEvents btn_confirm As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Panel1 As Panel
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents chk_vatType_include As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txt_vat_percent As TextBox
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_total_price_Grand As TextBox
    Friend WithEvents txt_vatAmount As TextBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_total_priceNext As TextBox
    Friend WithEvents txt_discountAmount As TextBox
    Friend WithEvents txt_total_price As TextBox
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents btn_ad_item As ToolStripMenuItem
    Friend WithEvents btn_delete_item As ToolStripMenuItem
    Friend WithEvents Combo_production_process As ComboBox
    Friend WithEvents Label_production_process_group As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GroupBox_ContextMessage As GroupBox
    Friend WithEvents txt_ContextMessage As TextBox
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    ''' <summary>
    ''' Column1 is a button column, so its cells raise the grid's CellContentClick instead of being
    ''' edited; ColumnLocation is a drop-down column whose cell values must match one of its items
    ''' or the grid raises DataError.
    ''' </summary>
    Friend WithEvents Column1 As DataGridViewButtonColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents ColumnLocation As DataGridViewComboBoxColumn
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewTextBoxColumn
    Friend WithEvents Column12 As DataGridViewTextBoxColumn
    Friend WithEvents Column10 As DataGridViewTextBoxColumn
    Friend WithEvents Column14 As DataGridViewTextBoxColumn
    Friend WithEvents Column11 As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Because these fields are Friend with initial values, a form opened without setting them
    ''' starts in "AddNew" mode with EditID and CustomerID both zero.
    ''' </summary>
    Friend FormMode As String = "AddNew" 'ตัวแปรสำหรับบันทึกสถานะของฟอร์มว่าเป็นการเพิ่มใหม่ หรือ เป็นการแก้ไขข้อมูลเก่า
    Friend EditID As Integer = 0 'ตัวแปรสำหรับเก็บค่า ID เมื่อต้องการแก้ไขข้อมูล
    Friend CustomerID As Integer = 0

    ''' <summary>
    ''' These Const values are fixed Thai-language texts for payment type, payment status,
    ''' production process and order status, and they cannot change at runtime.
    ''' </summary>
    Private Const PaymentTypeCash As String = "เงินสด"
    Private Const PaymentTypeCredit As String = "เครดิต"
    Private Const PaymentStatusUnpaid As String = "ยังไม่ชำระ"
    Private Const PaymentStatusPaid As String = "ชำระแล้ว"
    Private Const ProductionProcessCut As String = "งานตัด"
    Private Const ProductionProcessRoll As String = "งานรีดลดขนาด"
    Private Const ProductionProcessReadySale As String = "พร้อมขาย/ไม่ต้องผลิต"
    Private Const OrderStatusWaiting As String = "รอผลิต"
    Private Const OrderStatusProducing As String = "กำลังผลิต"
    Private Const OrderStatusCompleted As String = "ผลิตเสร็จ"
    Private Const OrderStatusReadyToShip As String = "รอส่งมอบ"
    Private Const OrderStatusDelivered As String = "ส่งมอบแล้ว"
    Private Const OrderStatusCancelled As String = "ยกเลิก"

    ''' <summary>
    ''' With no initializer, _id and _name are Nothing until something assigns them.
    ''' </summary>
    Private _id As String
    Private _name As String

    ''' <summary>
    ''' Every control field stays Nothing until InitializeComponent returns, so any code that
    ''' touches the controls must run after construction.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The component container is disposed only on an explicit dispose, and only when it was
        ' created, because it can be Nothing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path, so the form and its child controls are released after
        ' the component container.
        MyBase.Dispose(disposing)
    End Sub

End Class
