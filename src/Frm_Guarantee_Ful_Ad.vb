' Declares the controls of a DevExpress XtraForm, including combo boxes, a date picker, a
' ten-column text grid, a text box, labels, a panel and a splitter, plus a set of numeric working
' fields. The constructor runs the designer setup, and Dispose releases the component container
' before handing off to the base form.
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Guarantee_Ful_Ad
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' InitializeComponent runs first so the designer setup is done before any other constructor
    ''' work is added after it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container can be Nothing when no component needed it, and when disposing is False
        ' the call comes from finalization, so managed components are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose runs on every path, whether or not the container was released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls, and assigning a new control to a
    ''' field moves those handlers to it.
    ''' </summary>
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Amout_Day As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo3_Amout_Day As ComboBox
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Combo_Type_Dok As ComboBox
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Dok_Persen As ComboBox
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewTextBoxColumn
    Friend WithEvents Column10 As DataGridViewTextBoxColumn
    Friend WithEvents Txt_Product_Detail As TextBox
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_BookNameControl As ComboBox
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl

#Region "Define"
    ''' <summary>
    ''' Per-instance working values all start at zero, including PricePersen, T_PriceS and
    ''' Price_Cycle, which get the Double default without an initializer.
    ''' </summary>
    Dim RowsID As Integer = 0
    Dim PriceC As Double = 0
    Dim Persen As Double = 0
    Dim Money_Dow As Double = 0
    Dim PricePersen As Double
    Dim T_PriceS As Double
    Dim Price_Cycle As Double
#End Region

End Class
