' Declares the designer-managed half of a DevExpress XtraForm used for receiving, with control
' fields for VAT, totals, a context message, a location check and grid columns. The constructor
' only calls InitializeComponent, so the controls exist once New returns. Dispose releases the
' component container before the base form. FormMode, EditID and SupplierID are Friend, so other
' code in the assembly can set them; they default to "AddNew" and zero.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPipeReceive
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit dispose, and the Nothing check covers a
        ' form whose container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed last, after its own components are released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in any part of this partial class bind to these controls'
    ''' events.
    ''' </summary>
    Friend WithEvents chk_vatType_include As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txt_vat_percent As TextBox
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_total_price_Grand As TextBox
    Friend WithEvents txt_vatAmount As TextBox
    Friend WithEvents GroupBox_ContextMessage As GroupBox
    Friend WithEvents txt_ContextMessage As TextBox
    Friend WithEvents Check_location As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Column1 As DataGridViewButtonColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents ColumnLocation As DataGridViewComboBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column15 As DataGridViewTextBoxColumn
    Friend WithEvents Column12 As DataGridViewTextBoxColumn
    Friend WithEvents Column13 As DataGridViewTextBoxColumn
    Friend WithEvents Column14 As DataGridViewTextBoxColumn
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewTextBoxColumn
    Friend WithEvents Column10 As DataGridViewTextBoxColumn
    Friend WithEvents Column11 As DataGridViewTextBoxColumn

    Friend FormMode As String = "AddNew"
    Friend EditID As Integer = 0
    Friend SupplierID As Integer = 0
    ''' <summary>
    ''' These constants are literal Thai text, so any comparison against them must match the exact
    ''' strings.
    ''' </summary>
    Private Const PaymentTypeCash As String = "เงินสด"
    Private Const PaymentTypeCredit As String = "เครดิต"
    Private Const PaymentTypeNotRelated As String = "ไม่เกี่ยวข้องกับการเงิน"
    Private Const PaymentStatusUnpaid As String = "ยังไม่ชำระ"
    Private Const PaymentStatusPaid As String = "ชำระแล้ว"
    Private Const PaymentStatusNotRequired As String = "ไม่ต้องชำระ"
    ''' <summary>
    ''' ReadOnly fixes the tooltip reference for the form's lifetime.
    ''' </summary>
    Private ReadOnly receiveStatusToolTip As New ToolTip()

    Private _id As String

    Private _name As String

    ''' <summary>
    ''' Every control field stays Nothing until InitializeComponent has run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
