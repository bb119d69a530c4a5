' The designer half of a DevExpress XtraForm: it declares the form's labels, text boxes, tab page,
' splitter and two grids with button and text columns, builds them in the constructor, and
' releases the designer's component container on disposal. It also holds the form's mode,
' identifier and loading-state fields with their starting values.
Imports System.IO.Directory
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPipeProduct_create_update
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose(True), and only if the designer
        ' created one.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path, so the form's own resources are freed even without a
        ' container.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls' events.
    ''' </summary>
    Friend WithEvents Label20 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents lbl_alert_type As Label
    Friend WithEvents txt_tolerance As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents txt_weight_actual As TextBox
    Friend WithEvents Label22 As Label
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents DataGridView_roll_spec As DataGridView
    Friend WithEvents DataGridViewButtonColumn1 As DataGridViewButtonColumn
    Friend WithEvents DataGridViewButtonColumn2 As DataGridViewButtonColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents DataGridView_roll_step As DataGridView
    Friend WithEvents DataGridViewButtonColumn3 As DataGridViewButtonColumn
    Friend WithEvents DataGridViewButtonColumn4 As DataGridViewButtonColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents SplitterControl2 As DevExpress.XtraEditors.SplitterControl

    ''' <summary>
    ''' The defaults describe a new record: mode "AddNew" and every identifier zero. As Friend
    ''' fields, other code in the assembly can set them.
    ''' </summary>
    Friend FormMode As String = "AddNew"
    Friend EditID As Integer = 0
    Friend CategoryID As Integer = 0
    Friend TypeID As Integer = 0
    Friend OriginalTypeID As Integer = 0
    Friend LocationID As Integer = 0

    ''' <summary>
    ''' Both tables stay Nothing until they are assigned.
    ''' </summary>
    Dim MachineTable As DataTable
    Dim MoldTable As DataTable
    Dim SelectedImageID As Integer = 0
    Dim SelectedImagePath As String = ""
    Dim ProductImageChanged As Boolean = False
    Private Const RoutingGridRowHeight As Integer = 28

    ''' <summary>
    ''' Starts False.
    ''' </summary>
    Dim IsLoadingComboData As Boolean = False

    ''' <summary>
    ''' InitializeComponent creates the declared controls, so they are Nothing until it runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
