' Holds the pipe-cut form's shared state: add/edit mode, the record being edited, customer-order
' and source-document selection, cached machine and mold values, and the colours and editable
' column sets for the input and output grids. Fields start at 0, -1, empty or DBNull, so the form
' opens with nothing selected.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Partial Public Class frmPipeCut
    Inherits DevExpress.XtraEditors.XtraForm

    '為 Windows Form 設計工具的必要項

    Friend FormMode As String = "AddNew"
    Friend EditID As Integer = 0
    Private CustomerOrderID As Integer = 0
    Private StockCustomerID As Integer = 0
    ' 改用 List(Of Integer) 儲存多個客戶訂單 ID
    Private SelectedCustomerOrderIDs As New List(Of Integer)
    ' 儲存客戶需求日, 預設 DBNull
    Private CustomerRequiredDate As Object = System.DBNull.Value
    Private SelectedSourceDocumentID As Integer = 0 ' 現在含意: CO 模式=customerorder_id、轉儲裸管=customerstock_id
    Private IsApplyingOrderSource As Boolean = False ' 訂單來源欄位初始賦值期間的重入保護旗標
    Private LastOrderSource As String = "" ' 前一次的訂單來源文字，用於判斷是否需要更新表頭
    Private LocationWarehouseMap As New Dictionary(Of Integer, Object)
    ''' <summary>
    ''' -1 cannot be a valid zero-based row index, so it marks that no row has been captured from a
    ''' right-click.
    ''' </summary>
    Private CurrentInputMenuRowIndex As Integer = -1 ' 暫存右鍵時的輸入列索引
    Private CurrentOutputMenuRowIndex As Integer = -1 ' (現用於輸出刪列)
    Private CachedMachineID As Object = System.DBNull.Value
    Private CachedMoldID As Object = System.DBNull.Value

    ' 視覺常數 (Locked / SourceLink)
    Private Shared ReadOnly SourceLinkColumnColor As Color = Color.Yellow
    Private Shared ReadOnly SourceLinkColumnForeColor As Color = Color.Blue
    ' 輸入專屬可編輯欄位（其餘由來源帶入鎖定）
    Private Shared ReadOnly InputEditableColumns As Integer() = {2, 7, 12} ' 數量(2)、來源單別(7)、所屬倉庫(12)
    ' 輸出專屬可編輯欄位（位置/倉庫/備註/庫存地點 可改；其餘鎖定）
    Private Shared ReadOnly OutputEditableColumns As Integer() = {3, 8, 11, 12, 13} ' 數量(3)、來源單別(8)、位置(11)、所屬倉庫(12)、庫存地點(13)

    ''' <summary>
    ''' InitializeComponent creates the controls, so it must run before anything touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The check skips disposal when the designer created no container, and when disposing is
        ' False (finalizer path) managed components are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
