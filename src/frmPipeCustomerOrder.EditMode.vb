' Locks the order form against edits once the order it is editing has active downstream documents,
' and loads that order's item rows into the grid. ApplyDownstreamEditLock asks
' IsDownstreamEditLocked. If the answer is false, it calls ResetDownstreamEditLockState to
' re-enable the controls. The confirm caption is saved in _confirmCaptionBeforeLock on the first
' lock and restored on reset. LoadCustomerOrderItems queries the items joined to their products
' and fills one grid row per item, placing each value by the positions in GridColumnIndex.
Imports System.Data.OleDb
Imports System.Runtime.CompilerServices
Imports ElvoVio._0._0.M_gn
Imports DevExpress.XtraCharts.Series

Partial Public Class frmPipeCustomerOrder
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Holds the confirm caption from before the lock. Nothing means no lock is applied, which lets
    ''' the reset path tell whether it has anything to restore.
    ''' </summary>
    Private _confirmCaptionBeforeLock As String = Nothing

    Private Sub ApplyDownstreamEditLock()
        If IsDownstreamEditLocked() = False Then
            ResetDownstreamEditLockState()
            Exit Sub
        End If

        btn_confirm.Enabled = False
        ' The caption is saved only on the first lock. A second call would otherwise save the lock
        ' caption and lose the original.
        If _confirmCaptionBeforeLock Is Nothing Then
            _confirmCaptionBeforeLock = btn_confirm.Text
        End If
        btn_confirm.Text = "(ถูกนำไปใช้ต่อแล้ว)"
        btn_ad_item.Enabled = False
        btn_delete_item.Enabled = False
        Combo_order_status.Enabled = False
        DataGridView1.ReadOnly = True
        txt_ContextMessage.Text = "เอกสารนี้ถูกล็อกการแก้ไข" & vbCrLf &
                                  "1. ออเดอร์นี้ถูกนำไปเปิดใบตัด/ใบรีด/ใบขาย/IV แล้ว" & vbCrLf &
                                  "2. หากต้องการแก้ไข กรุณายกเลิกเอกสารปลายทางก่อน" & vbCrLf &
                                  "3. การล็อกนี้ช่วยป้องกันสถานะ สต็อก และยอดขายไม่ตรงกัน"
    End Sub

    Private Function IsDownstreamEditLocked() As Boolean
        ' AndAlso short-circuits, so the downstream lookup runs only in Edit mode with a positive
        ' ID. A new order (EditID 0) is never locked.
        Return FormMode = "Edit" AndAlso EditID > 0 AndAlso HasActiveDownstreamDocumentForOrder(EditID)
    End Function

    Private Sub ResetDownstreamEditLockState()
        btn_confirm.Enabled = True
        btn_ad_item.Enabled = True
        btn_delete_item.Enabled = True
        Combo_order_status.Enabled = True
        DataGridView1.ReadOnly = False
        ' The caption is restored and the context message refreshed only when a lock is actually
        ' being lifted, replacing the lock message written by ApplyDownstreamEditLock.
        If _confirmCaptionBeforeLock IsNot Nothing Then
            btn_confirm.Text = _confirmCaptionBeforeLock
            _confirmCaptionBeforeLock = Nothing
            UpdateContextMessage()
        End If
    End Sub

    Private Sub LoadCustomerOrderItems(ByVal orderID As Integer)

        ' The LEFT JOIN keeps items whose product row is missing, and ISNULL turns their code,
        ' name and size into empty strings. orderID is an Integer, so only digits are concatenated
        ' into the SQL.
        M_cd.Sql = "
            SELECT
                itm.*,
                ISNULL(prd.pipe_code, N'') AS pipe_code,
                ISNULL(prd.pipe_name, N'') AS pipe_name,
                ISNULL(prd.pipe_size, N'') AS pipe_size
            FROM tbl_pipe_customer_order_item itm
            LEFT JOIN tbl_pipe_product prd ON itm.pipe_id = prd.pipe_id
            WHERE itm.customer_order_id = '" & orderID.ToString & "'
            ORDER BY itm.customer_order_item_id
        "
        Dim dt As DataTable = CType(M_cd.cmd_excuteTeDataTable(), DataTable)

        ' The grid is cleared first so that reloading does not append duplicate rows.
        DataGridView1.Rows.Clear()

        For i As Integer = 0 To dt.Rows.Count - 1
            Dim rowIndex As Integer = DataGridView1.Rows.Add()
            With DataGridView1.Rows(rowIndex)

                .Height = 28
                ' The row Tag keeps pipe_id and pipe_name as a string tuple, separate from the
                ' visible cells.
                .Tag = Tuple.Create(dt.Rows(i)("pipe_id").ToString, dt.Rows(i)("pipe_name").ToString)

                'ปุ่ม
                .Cells(GridColumnIndex.ActionButton).Value = "..."

                'ลำดับ
                .Cells(GridColumnIndex.RowNo).Value = rowIndex + 1

                'รหัสสินค้า
                .Cells(GridColumnIndex.ProductCode).Value = dt.Rows(i)("pipe_code").ToString

                'ชื่อสินค้า
                .Cells(GridColumnIndex.ProductName).Value = dt.Rows(i)("pipe_name").ToString

                'ขนาดท่อ
                .Cells(GridColumnIndex.PipeSize).Value = dt.Rows(i)("pipe_size").ToString

                'น้ำหนักมาตรฐาน
                .Cells(GridColumnIndex.WeightStd).Value = M_gn.SafeToDoubleString(dt.Rows(i)("weight_std_kg"), "#,##0.00")

                'สถานะ
                Dim itemStatus As String = dt.Rows(i)("item_status").ToString.Trim
                ' The trimmed status is passed to EnsureOrderItemStatusGridValue before the cell
                ' is set. An empty status is shown as OrderStatusWaiting.
                EnsureOrderItemStatusGridValue(itemStatus)
                .Cells(GridColumnIndex.itemStatus).Value = If(itemStatus = "", OrderStatusWaiting, itemStatus)

                'ข้อความท้ายตาราง
                .Cells(GridColumnIndex.ItemRemark).Value = dt.Rows(i)("item_remark").ToString

                '(ที่ต้องการ)
                .Cells(GridColumnIndex.productionRequired).Value = CDbl(dt.Rows(i)("production_required")).ToString("#,##0")

                .Cells(GridColumnIndex.quantityOrdered).Value = M_gn.SafeToDoubleString(dt.Rows(i)("quantity_ordered"), "#,##0.00")

                'ราคา/หน่วย
                .Cells(GridColumnIndex.UnitPrice).Value = M_gn.SafeToDoubleString(dt.Rows(i)("unit_price"), "#,##0.00")

                '# ส่วนลด
                .Cells(GridColumnIndex.discountAmount).Value = M_gn.SafeToDoubleString(dt.Rows(i)("discount_amount"), "#,##0.00")

                'ราคารวมภาษี
                .Cells(GridColumnIndex.totaPrice).Value = M_gn.SafeToDoubleString(dt.Rows(i)("total_amount"), "#,##0.00")

            End With
        Next
        ' An order with no items still gets one blank row from addNew_row, so the grid is never
        ' empty after a load.
        If DataGridView1.Rows.Count = 0 Then
            addNew_row(DataGridView1)
        End If

        Rows_level()
    End Sub


    ''' <summary>
    ''' These constants are the grid column positions used when filling cells and must match the
    ''' grid's column order. For example, quantityOrdered is column 8 and productionRequired is
    ''' column 9.
    ''' </summary>
    Public Class GridColumnIndex
        Public Const ActionButton As Integer = 0
        Public Const RowNo As Integer = 1
        Public Const ProductCode As Integer = 2
        Public Const ProductName As Integer = 3
        Public Const PipeSize As Integer = 4
        Public Const WeightStd As Integer = 5
        Public Const itemStatus As Integer = 6
        Public Const ItemRemark As Integer = 7
        Public Const quantityOrdered As Integer = 8
        Public Const productionRequired As Integer = 9
        Public Const UnitPrice As Integer = 10
        Public Const discountAmount As Integer = 11
        Public Const totaPrice As Integer = 12
    End Class
End Class
