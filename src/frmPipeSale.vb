' A DevExpress form that declares this sale form's controls and grid columns and the state it
' works from. That state is an edit mode string, customer, quotation and order IDs, and Boolean
' guard flags for row merging, cell end-edit and delivery-date syncing. A set of rows awaiting a
' merge, and Thai-text payment type and status constants, complete it. Dispose releases the
' designer component container before the base form cleans up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmPipeSale
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose and only if the container was ever
        ' created, since a form may have no container components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base dispose runs on every path, even when no container exists.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Check_create_invoice As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txt_quotation_number As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_WeightActual_total As TextBox
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btn_ad_item_coppy As ToolStripMenuItem
    Friend WithEvents Column1 As DataGridViewButtonColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents ColumnLocation As DataGridViewComboBoxColumn
    Friend WithEvents Column4 As DataGridViewComboBoxColumn
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewTextBoxColumn
    Friend WithEvents Column10 As DataGridViewTextBoxColumn
    Friend WithEvents Column14 As DataGridViewTextBoxColumn
    Friend WithEvents Column11 As DataGridViewTextBoxColumn

    Private CustomerReferenceEdited As Boolean = False
    Private SettingCustomerReference As Boolean = False
    ''' <summary>
    ''' These default to a new entry with zero IDs until other code in the assembly assigns them.
    ''' </summary>
    Friend FormMode As String = "AddNew"
    Friend EditID As Integer = 0
    Friend CustomerID As Integer = 0
    Friend QuotationID As Integer = 0
    Friend CustomerOrderID As Integer = 0
    Private SaleHasRelatedIV As Boolean = False
    Private IsMergingSaleRows As Boolean = False
    Private IsHandlingSaleCellEndEdit As Boolean = False
    Private IsProcessingPendingSaleMerges As Boolean = False
    Private SaleMergeCallbackQueued As Boolean = False
    ''' <summary>
    ''' The rows are held as a set, so a row queued twice is pending only once.
    ''' </summary>
    Private PendingSaleRowMerges As New HashSet(Of DataGridViewRow)()
    Private SuppressDeliveryDateSync As Boolean = False
    Private Const PaymentTypeCash As String = "เงินสด"
    Private Const PaymentTypeCredit As String = "เครดิต"
    Private Const PaymentStatusUnpaid As String = "ยังไม่ชำระ"
    Private Const PaymentStatusPaid As String = "ชำระแล้ว"

    ''' <summary>
    ''' The field initializers above run before this body, so all flags and defaults are set before
    ''' InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
