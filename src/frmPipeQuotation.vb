' A DevExpress XtraForm whose fields hold a grid's column objects and the values a caller sets,
' with Thai text constants for payment type, payment status and quotation status. The constructor
' builds the controls, and Dispose releases the component container before the base form cleans
' up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPipeQuotation
    Inherits DevExpress.XtraEditors.XtraForm

    'XtraForm overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose call, and only if it was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed on every call, whatever the value of disposing.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers attach to these columns with Handles clauses.
    ''' </summary>
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents ColumnLocation As DataGridViewComboBoxColumn
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewTextBoxColumn
    Friend WithEvents Column10 As DataGridViewTextBoxColumn
    Friend WithEvents Column14 As DataGridViewTextBoxColumn
    Friend WithEvents Column11 As DataGridViewTextBoxColumn

    ' ===== รับค่าตอนเรียก =====
    Friend FormMode As String = "AddNew"
    ''' <summary>
    ''' The zero defaults hold until the caller assigns these values after New.
    ''' </summary>
    Friend EditID As Integer = 0
    Friend CustomerID As Integer = 0
    Friend CustomerOrderID As Integer = 0

    ' ===== ค่าคงที่ Payment Type =====
    Private Const PaymentTypeCash As String       = "เงินสด"
    Private Const PaymentTypeCredit As String     = "เครดิต"

    ' ===== ค่าคงที่ Payment Status =====
    Private Const PaymentStatusUnpaid As String   = "ยังไม่ชำระ"
    Private Const PaymentStatusPaid As String     = "ชำระแล้ว"

    ' ===== ค่าคงที่ Quotation Status =====
    Private Const QuotationStatusOpen As String          = "เปิดใบเสนอราคา"
    Private Const QuotationStatusAccepted As String      = "ลูกค้ายืนยัน"
    Private Const QuotationStatusRejected As String      = "ไม่อนุมัติ"
    Private Const QuotationStatusCancelled As String     = "ยกเลิก"

    ''' <summary>
    ''' Field initializers run before this body, so FormMode is already "AddNew" when the controls
    ''' are built.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
