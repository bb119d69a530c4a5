' Holds the per-instance state fields for frmPipeRoll, plus a constructor that builds its controls
' through InitializeComponent and a Dispose override that releases its component container.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports System.Net.Http
Partial Public Class frmPipeRoll
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' FormMode starts as "AddNew" with EditID 0, so a newly constructed form carries no record
    ''' identifier.
    ''' </summary>
    Friend FormMode As String = "AddNew"
    Friend EditID As Integer = 0

    Private CustomerOrderID As Integer = 0
    Private StockCustomerID As Integer = 0
    ''' <summary>
    ''' Defaults to DBNull.Value rather than Nothing, which ADO.NET parameters accept as SQL NULL.
    ''' </summary>
    Private CustomerRequiredDate As Object = DBNull.Value
    Private SelectedSourceDocumentID As Integer = 0

    Private IsApplyingOrderSource As Boolean = False
    Private LastOrderSource As String = ""

    Private LocationWarehouseMap As New Dictionary(Of Integer, Object)()

    ''' <summary>
    ''' These start at -1, which lies outside any zero-based row index.
    ''' </summary>
    Private CurrentInputMenuRowIndex As Integer = -1
    Private CurrentOutputMenuRowIndex As Integer = -1
    Private CurrentOutputImagePipeID As Integer = -1
    Private CachedMachineID As Object = DBNull.Value
    Private CachedMoldID As Object = DBNull.Value

    Private Shared ReadOnly SourceLinkColumnColor As Color = Color.Yellow
    Private Shared ReadOnly SourceLinkColumnForeColor As Color = Color.Blue
    ''' <summary>
    ''' ReadOnly fixes only the array reference, so the column indexes inside can still be changed.
    ''' </summary>
    Private Shared ReadOnly InputEditableColumns As Integer() = {7, 12}
    Private Shared ReadOnly OutputEditableColumns As Integer() = {2, 3, 8, 11, 12, 13}

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose and only when the container exists,
        ' while the base Dispose runs in every case.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
