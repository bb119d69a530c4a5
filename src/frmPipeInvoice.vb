' Part of a DevExpress XtraForm holding disposal of the designer component container, the grid
' text columns declared WithEvents, and the form's mode, ID and payment-text fields. The
' constructor builds the controls through InitializeComponent, after the field initializers have
' already set their defaults.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports ElvoVio._0._0.GenList_modelClass
Imports DevExpress.XtraEditors
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPipeInvoice
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose, not from finalization, and only
        ' if the designer created it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the form's own resources are released even when
        ' components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these columns.
    ''' </summary>
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents ColumnLocation As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewTextBoxColumn
    Friend WithEvents Column10 As DataGridViewTextBoxColumn
    Friend WithEvents Column14 As DataGridViewTextBoxColumn
    Friend WithEvents Column11 As DataGridViewTextBoxColumn

#Region "Variables"

    Private CustomerReferenceEdited As Boolean = False
    Private SettingCustomerReference As Boolean = False
    ''' <summary>
    ''' The defaults are AddNew mode and every ID at 0; Friend lets other code in the assembly set
    ''' them before the form is shown.
    ''' </summary>
    Friend FormMode As String = "AddNew"
    Friend EditID As Integer = 0
    Friend CustomerID As Integer = 0
    Friend SaleID As Integer = 0
    Friend AutoLoadSaleID As Integer = 0

    Private Const PaymentTypeCash As String = "เงินสด"
    Private Const PaymentTypeCredit As String = "เครดิต"
    Private Const PaymentStatusUnpaid As String = "ยังไม่ชำระ"
    Private Const PaymentStatusPaid As String = "ชำระแล้ว"

#End Region

    ''' <summary>
    ''' In VB, field initializers run before this body, so the defaults are in place before
    ''' InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
