' Windows Forms designer partial class for a DevExpress XtraForm; it declares the form's menu
' items, text boxes, labels, panels, splitter and grid columns, plus private Double fields for
' quantity, price, VAT and discount totals, a Boolean flag and string fields.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Bil_Sale_Ad
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses on these fields receive the control's events,
    ''' and assigning a new control to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents Btn_DeletePrd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Btn_Ad_Prd2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Txt_Discount_Bil As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txt_Show_Price As System.Windows.Forms.TextBox
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl_alert As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Column1 As DataGridViewButtonColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
    Friend WithEvents Column11 As DataGridViewTextBoxColumn
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewTextBoxColumn
    Friend WithEvents Column10 As DataGridViewTextBoxColumn
    Friend WithEvents Column12 As DataGridViewTextBoxColumn
    Friend WithEvents lbl_Notification_bil_sale As DevExpress.XtraEditors.LabelControl

    Private saleSaving As Boolean
    ' ตัวแปร RowsID
    Private RowsID As Integer = 0
    Private VatPersen As Double = 7
    Private TotalQTY As Double
    Private TotalPrice As Double
    Private TotalPriceNext As Double
    Private TotalExVat As Double
    Private TotalVat As Double
    Private TotalNextvat As Double
    Private DiscountList As Double
    Private TotalDiscount As Double
    Private Prd_ID As String
    Private Prd_name As String
    Private Chk_11 As String
    Private Chk_12 As String
    Private Chk_16 As String
    Private Chk_20 As String

    ''' <summary>
    ''' InitializeComponent creates and lays out every control, so code that uses them must run
    ''' after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True, meaning Dispose was called
        ' rather than the finalizer; the Nothing check covers a form that never created a
        ' components container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form's cleanup runs on every call, whatever the value of disposing.
        MyBase.Dispose(disposing)
    End Sub

End Class
