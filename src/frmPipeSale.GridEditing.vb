' Supports line editing in the sale form's item grid: it splits a line into copied rows, merges
' matching rows, locks editing once the sale has a related IV, and defers merges until cell
' editing has finished. Copied rows share one SaleCopyAllocationGroup, and the group's sources are
' re-split greedily across the member rows in grid order. Before two rows are merged, any groups
' they belong to are detached so that each row owns its own source list. CellEndEdit queues rows
' in PendingSaleRowMerges, and a single BeginInvoke callback processes them later. The
' IsMergingSaleRows and IsHandlingSaleCellEndEdit flags stop grid events raised by this work from
' re-entering it.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Globalization

Partial Public Class frmPipeSale
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Walks every row in the target's group in grid order and gives each row, from the group's
    ''' sources in turn, as much as each source still has left, up to the larger of Quantity and
    ''' MaxSaleQty. For example, with sources A limit 10 and B limit 5, a first row of 8 takes A 8,
    ''' and a second row of 6 takes A 2 and B 4. Returns an empty list if the target is not found in
    ''' its group.
    ''' </summary>
    Private Function AllocateCopiedSaleRowSources(target As DataGridViewRow) As List(Of SaleSourcePart)
        Dim group = DirectCast(target.Tag, SaleItemTag).CopyAllocationGroup
        ' Holds one running total per group source index, so rows later in the grid see what
        ' earlier rows already took.
        Dim consumedByGroupIndex(group.Sources.Count - 1) As Decimal

        For Each row As DataGridViewRow In DataGridView1.Rows
            Dim itemTag = TryCast(row.Tag, SaleItemTag)
            If itemTag Is Nothing OrElse itemTag.CopyAllocationGroup IsNot group Then Continue For

            ' A negative quantity is treated as zero, so it never gives capacity back to the
            ' group.
            Dim remainingQty As Decimal = Math.Max(0D, GetGridDecimal(row, 9))
            Dim rowSources As New List(Of SaleSourcePart)

            For index As Integer = 0 To group.Sources.Count - 1
                Dim sourcePart = group.Sources(index)
                Dim sourceLimit As Decimal = Math.Max(sourcePart.Quantity, sourcePart.MaxSaleQty)
                Dim allocatedQty As Decimal = Math.Min(remainingQty, Math.Max(0D, sourceLimit - consumedByGroupIndex(index)))
                rowSources.Add(CopySaleSource(sourcePart, allocatedQty, 0D))
                consumedByGroupIndex(index) += allocatedQty
                remainingQty -= allocatedQty
            Next

            ' Quantity beyond all source limits goes to the first source with no order item,
            ' otherwise to the last one with an order item. It is still counted as consumed, so
            ' rows after this one find that source full.
            If remainingQty > 0 Then
                Dim overflowTarget = If(rowSources.FirstOrDefault(Function(part) part.CustomerOrderItemID <= 0),
                                        rowSources.LastOrDefault(Function(part) part.CustomerOrderItemID > 0))
                ' Only reachable when the group has no sources, because every part matches one of
                ' the two predicates.
                If overflowTarget Is Nothing Then Throw New InvalidOperationException("ไม่พบรายการต้นทางสำหรับแถวที่เพิ่มใหม่")
                overflowTarget.Quantity += remainingQty
                consumedByGroupIndex(rowSources.IndexOf(overflowTarget)) += remainingQty
            End If

            ' The loop can stop at the target because the allocation is greedy and rows below it
            ' cannot change what it received.
            If row Is target Then
                Dim targetSources = rowSources.Where(Function(part) part.Quantity > 0).ToList()
                Dim totalQty As Decimal = Math.Max(0D, GetGridDecimal(row, 9))
                Dim totalAmount As Decimal = GetGridDecimal(row, 11)
                Dim consumedQty As Decimal = 0D
                Dim consumedAmount As Decimal = 0D
                ' Splits the row amount in proportion to cumulative quantity, rounds each
                ' cumulative figure, and stores the difference, while the last source takes the
                ' remainder. For example, 100.00 over sources of 1 and 2 gives
                ' round(100×1/3)=33.33, then 100.00−33.33=66.67. When the quantity is zero, no
                ' source has quantity, so no division happens.
                For index As Integer = 0 To targetSources.Count - 1
                    consumedQty += targetSources(index).Quantity
                    Dim sourceAmount = If(index = targetSources.Count - 1,
                                          totalAmount,
                                          Math.Round(totalAmount * consumedQty / totalQty, 2, MidpointRounding.AwayFromZero))
                    targetSources(index).DiscountAmount = sourceAmount - consumedAmount
                    consumedAmount = sourceAmount
                Next
                Return rowSources
            End If
        Next

        Return New List(Of SaleSourcePart)()
    End Function

    ''' <summary>
    ''' All allocations are computed before any row leaves the group, because
    ''' AllocateCopiedSaleRowSources finds members through CopyAllocationGroup, and clearing it
    ''' mid-loop would change the result for later rows. A Nothing group is ignored.
    ''' </summary>
    Private Sub DetachSaleCopyAllocationGroup(group As SaleCopyAllocationGroup)
        If group Is Nothing Then Return
        Dim affectedRows = DataGridView1.Rows.Cast(Of DataGridViewRow)().
            Where(Function(row) TryCast(row.Tag, SaleItemTag) IsNot Nothing AndAlso DirectCast(row.Tag, SaleItemTag).CopyAllocationGroup Is group).ToList()
        Dim allocatedRows = affectedRows.Select(Function(row) AllocateCopiedSaleRowSources(row)).ToList()
        For index As Integer = 0 To affectedRows.Count - 1
            Dim itemTag = DirectCast(affectedRows(index).Tag, SaleItemTag)
            itemTag.Sources = allocatedRows(index)
            itemTag.CopyAllocationGroup = Nothing
        Next
    End Sub

    ''' <summary>
    ''' On the first copy of a row, creates a group from that row's current allocation, with its
    ''' parts copied. Both the original row and the new row then draw on that group. The new row is
    ''' inserted just below with zero quantity and zero-quantity copies of the group's sources.
    ''' </summary>
    Private Function AddCopiedSaleRow(sourceRow As DataGridViewRow) As DataGridViewRow
        If Not IsItemRow(sourceRow) Then Throw New InvalidOperationException("กรุณาเลือกรายการสินค้าที่ต้องการเพิ่มแถว")
        Dim sourceTag = DirectCast(sourceRow.Tag, SaleItemTag)
        If sourceTag.CopyAllocationGroup Is Nothing Then
            sourceTag.CopyAllocationGroup = New SaleCopyAllocationGroup With {
                .Sources = AllocateSaleRowSources(sourceRow).Select(Function(part) CopySaleSource(part, part.Quantity, part.DiscountAmount)).ToList()
            }
        End If
        ' The new row is fetched by position after the insert because Rows.Insert returns no row.
        DataGridView1.Rows.Insert(sourceRow.Index + 1, 1)
        Dim newRow = DataGridView1.Rows(sourceRow.Index + 1)
        With newRow
            .Tag = New SaleItemTag With {
                .PipeID = sourceTag.PipeID,
                .WeightStdPerUnit = sourceTag.WeightStdPerUnit,
                .WeightActualPerUnit = sourceTag.WeightActualPerUnit,
                .CustomerOrderItemID = sourceTag.CustomerOrderItemID,
                .QuotationItemID = sourceTag.QuotationItemID,
                .MaxSaleQty = sourceTag.MaxSaleQty,
                .RequireExplicitLocation = True,
                .MergeAfterQuantityEdit = True,
                .CopyAllocationGroup = sourceTag.CopyAllocationGroup,
                .Sources = sourceTag.CopyAllocationGroup.Sources.Select(Function(part) CopySaleSource(part, 0D, 0D)).ToList()
            }
            ' Copies the pipe, price and remark columns but not column 7, so the user must choose
            ' the location again. The location list is reloaded for the new row below.
            For Each columnIndex As Integer In {2, 3, 4, 6, 10, 8}
                .Cells(columnIndex).Value = sourceRow.Cells(columnIndex).Value
            Next
            .Cells(9).Value = "0"
            .Cells(11).Value = "0.00"
            .Cells(9).ToolTipText = "ระบุจำนวนของแถวใหม่ หากแบ่งจากจำนวนเดิมให้ลดจำนวนแถวเดิมด้วย"
            LoadSaleStockLocationItems(newRow)
        End With
        CalculateRowTotal(newRow)
        Return newRow
    End Function


    ''' <summary>
    ''' An empty key means the row cannot take part in a merge. Decimals are formatted with the
    ''' invariant culture, so the key does not depend on the user's locale.
    ''' </summary>
    Private Function BuildSaleDuplicateKey(row As DataGridViewRow) As String
        Dim itemTag = TryCast(row.Tag, SaleItemTag)
        If itemTag Is Nothing OrElse itemTag.PipeID <= 0 OrElse itemTag.LocationID <= 0 Then Return ""
        Return itemTag.PipeID.ToString() & "|" &
               itemTag.LocationID.ToString() & "|" &
               GetGridDecimal(row, 10).ToString("G29", CultureInfo.InvariantCulture) & "|" &
               itemTag.WeightActualPerUnit.ToString("G29", CultureInfo.InvariantCulture) & "|" &
               itemTag.WeightStdPerUnit.ToString("G29", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Returns True only when the incoming row was folded into an earlier matching row and removed.
    ''' mergeDeclined reports that the user refused, or refused this key before.
    ''' </summary>
    Private Function TryMergeSaleRow(incoming As DataGridViewRow, Optional askUser As Boolean = True, Optional ByRef mergeDeclined As Boolean = False) As Boolean
        mergeDeclined = False

        ' Re-entrancy guard: removing rows and writing cells below raises grid events that could
        ' call back into this method.
        If IsMergingSaleRows Then Return False
        IsMergingSaleRows = True

        Try
            If incoming Is Nothing OrElse incoming.DataGridView IsNot DataGridView1 OrElse Not IsItemRow(incoming) Then Return False

            Dim duplicateKey As String = BuildSaleDuplicateKey(incoming)
            If duplicateKey = "" Then Return False

            Dim incomingTag = DirectCast(incoming.Tag, SaleItemTag)
            If askUser AndAlso incomingTag.DeclinedMergeKey = duplicateKey Then
                mergeDeclined = True
                Return False
            End If
            If incomingTag.DeclinedMergeKey <> duplicateKey Then incomingTag.DeclinedMergeKey = ""

            Dim existingRow As DataGridViewRow = Nothing
            For Each row As DataGridViewRow In DataGridView1.Rows
                ' Picks the first matching row in grid order that has a positive quantity.
                If row IsNot incoming AndAlso IsItemRow(row) AndAlso GetGridDecimal(row, 9) > 0 AndAlso BuildSaleDuplicateKey(row) = duplicateKey Then
                    existingRow = row
                    Exit For
                End If
            Next
            If existingRow Is Nothing Then Return False
            If GetGridDecimal(existingRow, 9) <= 0 OrElse GetGridDecimal(incoming, 9) <= 0 Then Return False

            If askUser Then
                Dim existingQuantity As Decimal = GetGridDecimal(existingRow, 9)
                Dim incomingQuantity As Decimal = GetGridDecimal(incoming, 9)
                Dim message As String = $"พบสินค้า สถานที่เก็บ ราคา และน้ำหนักต่อหน่วยตรงกัน{vbCrLf}สินค้า: {GetGridText(incoming, 2)} - {GetGridText(incoming, 4)}{vbCrLf}" &
                                        $"สถานที่เก็บ: {GetGridDisplayText(incoming, 7)}{vbCrLf}" &
                                        $"จำนวนเดิม {existingQuantity:#,##0.##} + แถวนี้ {incomingQuantity:#,##0.##} = รวม {(existingQuantity + incomingQuantity):#,##0.##}{vbCrLf}" &
                                        "ต้องการรวมเป็นแถวเดียวหรือไม่ ?" & vbCrLf &
                                        "หากเลือกไม่ จะคงทั้งสองแถวไว้และสามารถบันทึกแยกแถวได้"

                ' Any answer other than Yes marks both rows with the key, so neither row prompts
                ' again for this match.
                If M_cd.confirm(message, "ยืนยัน") <> vbYes Then
                    incomingTag.DeclinedMergeKey = duplicateKey
                    DirectCast(existingRow.Tag, SaleItemTag).DeclinedMergeKey = duplicateKey
                    mergeDeclined = True
                    Return False
                End If
            End If

            Dim existingGroup = DirectCast(existingRow.Tag, SaleItemTag).CopyAllocationGroup
            Dim incomingGroup = DirectCast(incoming.Tag, SaleItemTag).CopyAllocationGroup
            ' Rows from different groups, or a grouped row and an ungrouped one, are detached
            ' first so that each row gets its own allocated sources. Rows in the same group skip
            ' this step.
            If existingGroup IsNot incomingGroup Then
                DetachSaleCopyAllocationGroup(existingGroup)
                DetachSaleCopyAllocationGroup(incomingGroup)
            End If

            Dim existingSources = AllocateSaleRowSources(existingRow)
            Dim incomingSources = AllocateSaleRowSources(incoming)
            Dim mergedSources As New List(Of SaleSourcePart)()
            ' The existing row's sources come first, so its order items keep their order in the
            ' merged list.
            For Each sourcePart In existingSources.Concat(incomingSources)
                ' Sources are combined per order item. Quantities and amounts add up,
                ' and the larger sale limit is kept.
                Dim existingSource = mergedSources.FirstOrDefault(Function(part) part.CustomerOrderItemID = sourcePart.CustomerOrderItemID)
                If existingSource Is Nothing Then
                    mergedSources.Add(sourcePart)
                Else
                    existingSource.Quantity += sourcePart.Quantity
                    existingSource.DiscountAmount += sourcePart.DiscountAmount
                    existingSource.MaxSaleQty = Math.Max(existingSource.MaxSaleQty, sourcePart.MaxSaleQty)
                End If
            Next

            ' The merged quantity and amount are taken from the grid cells, not from the sum of
            ' the sources.
            Dim mergedQuantity As Decimal = GetGridDecimal(existingRow, 9) + GetGridDecimal(incoming, 9)
            Dim mergedAmount As Decimal = GetGridDecimal(existingRow, 11) + GetGridDecimal(incoming, 11)
            Dim existingTag = DirectCast(existingRow.Tag, SaleItemTag)
            Dim incomingTag2 = DirectCast(incoming.Tag, SaleItemTag)

            existingTag.Sources = mergedSources
            If existingTag.WarehouseID <= 0 Then existingTag.WarehouseID = incomingTag2.WarehouseID
            existingRow.Cells(9).Value = mergedQuantity.ToString("#,##0")
            existingRow.Cells(11).Value = mergedAmount.ToString("#,##0.00")

            Dim existingRemark = GetGridText(existingRow, 8)
            Dim incomingRemark = GetGridText(incoming, 8)
            ' Remarks are joined only when the incoming remark is non-empty and different, e.g.
            ' "A" and "B" give "A / B"; an empty existing remark is replaced.
            If incomingRemark <> "" AndAlso existingRemark <> incomingRemark Then
                existingRow.Cells(8).Value = If(existingRemark = "", incomingRemark, $"{existingRemark} / {incomingRemark}")
            End If
            MergePipeItemRemarkBindings(existingRow.Cells(8), incoming.Cells(8))

            ' Moves the current cell off the row before it is removed, so the grid keeps a valid
            ' current cell on the merged row.
            If DataGridView1.CurrentRow Is incoming Then DataGridView1.CurrentCell = existingRow.Cells(9)
            DataGridView1.Rows.Remove(incoming)
            CalculateRowTotal(existingRow)
            Return True
        Finally
            ' Runs on every exit, including early Returns and exceptions, so the guard never stays
            ' set.
            IsMergingSaleRows = False
        End Try
    End Function

    ''' <summary>
    ''' The lock applies only to a saved sale opened in Edit mode whose SaleHasRelatedIV flag is
    ''' set.
    ''' </summary>
    Private Function IsRelatedIVLocked() As Boolean
        Return FormMode = "Edit" AndAlso EditID > 0 AndAlso SaleHasRelatedIV
    End Function

    ''' <summary>
    ''' Returns 1 when any IV header that is not in a cancelled status is linked to the sale, either
    ''' directly by sale_id or through an item whose own sale_id, or whose joined sale item's
    ''' sale_id, matches. A NULL status is not treated as cancelled.
    ''' </summary>
    Private Function BuildRelatedIVSql() As String
        Return "
            SELECT CASE WHEN EXISTS (
                SELECT 1
                FROM tbl_pipe_iv_header iv
                WHERE ISNULL(iv.iv_status, N'') NOT IN (N'ยกเลิก', N'CANCELLED', N'Cancelled')
                  AND (
                      iv.sale_id = @sale_id
                      OR EXISTS (
                          SELECT 1
                          FROM tbl_pipe_iv_item itm
                          LEFT JOIN tbl_pipe_sale_item sale_itm ON sale_itm.sale_item_id = itm.sale_item_id
                          WHERE itm.iv_id = iv.iv_id
                            AND (itm.sale_id = @sale_id OR sale_itm.sale_id = @sale_id)
                      )
                  )
            ) THEN 1 ELSE 0 END AS related_count
        "
    End Function

    ''' <summary>
    ''' A non-positive ID never has a related IV, and no query runs. With a connection, the check
    ''' runs inside the caller's transaction; without one, the ID is written into the SQL text and
    ''' the query runs through M_cd.
    ''' </summary>
    Private Function HasRelatedIV(saleID As Integer, Optional activeConnection As SqlConnection = Nothing,
                                  Optional transaction As SqlTransaction = Nothing) As Boolean
        If saleID <= 0 Then Return False

        If activeConnection IsNot Nothing Then
            Using cmd As New SqlCommand(BuildRelatedIVSql(), activeConnection, transaction)
                cmd.Parameters.AddWithValue("@sale_id", saleID)
                Return Convert.ToInt32(cmd.ExecuteScalar()) > 0
            End Using
        End If

        M_cd.Sql = BuildRelatedIVSql().Replace("@sale_id", saleID.ToString(CultureInfo.InvariantCulture))
        Dim dt = DirectCast(M_cd.cmd_excuteTeDataTable(), DataTable)
        If dt.Rows.Count = 0 Then Return False
        Return ToDecimal(dt.Rows(0)("related_count")) > 0
    End Function

    ''' <summary>
    ''' The sale item rows are read with UPDLOCK and HOLDLOCK first, so the IV check runs while
    ''' those row locks are held for the rest of the transaction. The empty loop drains the reader,
    ''' which must be closed before the next command runs on the same connection.
    ''' </summary>
    Private Sub EnsureSaleCanBeUpdated(saleID As Integer, activeConnection As SqlConnection, transaction As SqlTransaction)
        Using lockCmd As New SqlCommand("
            SELECT sale_item_id
            FROM tbl_pipe_sale_item WITH (UPDLOCK, HOLDLOCK)
            WHERE sale_id = @sale_id
            ORDER BY sale_item_id
        ", activeConnection, transaction)
            lockCmd.Parameters.AddWithValue("@sale_id", saleID)
            Using reader As SqlDataReader = lockCmd.ExecuteReader()
                While reader.Read()
                End While
            End Using
        End Using

        If HasRelatedIV(saleID, activeConnection, transaction) Then
            ' Setting the flag makes IsRelatedIVLocked true, so the form treats the sale as locked
            ' from now on.
            SaleHasRelatedIV = True
            Throw New InvalidOperationException("ใบขาย/เบิกนี้ถูกนำไปออก IV แล้ว ไม่สามารถบันทึกแก้ไขได้ กรุณาเปิดเอกสารใหม่เพื่อตรวจสอบข้อมูลล่าสุด")
        End If
    End Sub

    Private Sub ApplyRelatedIVEditLock()
        Dim isLocked As Boolean = IsRelatedIVLocked()
        ApplyHeaderButtonEditTextLock()
        btn_confirm.Enabled = Not isLocked
        Combo_sale_status.Enabled = Not isLocked
        ' When locked, the grid is restricted to the remark column, which CellEndEdit saves
        ' immediately.
        If isLocked Then SetPipeRemarkOnlyGrid(DataGridView1, 8)

        btn_ad_item.Enabled = Not isLocked
        ' Copying also requires the current row to be an item row.
        btn_ad_item_coppy.Enabled = Not isLocked AndAlso IsItemRow(DataGridView1.CurrentRow)
        btn_delete_item.Enabled = Not isLocked

        If Not isLocked Then
            SetupGrid()
        Else
            txt_ContextMessage.Text = "คำแนะนำ
1. ใบขาย/เบิกนี้ถูกนำไปออก IV แล้ว
2. ระบบล็อกลูกค้า อ้างอิงออเดอร์ สถานะ และรายการสินค้า
3. ป้องกันยอดสินค้าใน IV ไม่ตรงกับใบขาย/เบิกเดิม
4. แก้หมายเหตุรายการได้เสมอ และบันทึกทันทีเมื่อออกจากช่อง"
        End If
    End Sub

    ''' <summary>
    ''' Every button is first reset to its default enabled state and text, so state from the
    ''' previous opening does not carry over.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        btn_ad_item_coppy.Enabled = False
        btn_ad_item_coppy.ToolTipText = "คัดลอกสินค้าและข้อมูลอ้างอิง แล้วระบุจำนวนและเลือกสถานที่เก็บใหม่"
        btn_ad_item.Enabled = True
        btn_ad_item.Text = "1. เพิ่มรายการ"
        btn_delete_item.Enabled = False
        btn_delete_item.Text = "2. ลบรายการ(ไม่มีรายการสินค้า)"

        If IsRelatedIVLocked() Then
            btn_ad_item.Enabled = False
            btn_ad_item.Text = "1. เพิ่มรายการ(ใบนี้ออก IV แล้ว)"
            btn_delete_item.Enabled = False
            btn_delete_item.Text = "2. ลบรายการ(ใบนี้ออก IV แล้ว)"
            Exit Sub
        End If

        ' With no current cell, only adding stays enabled.
        If DataGridView1.CurrentCell Is Nothing Then Exit Sub

        Dim row As DataGridViewRow = DataGridView1.Rows(DataGridView1.CurrentCell.RowIndex)
        If IsItemRow(row) Then
            btn_ad_item_coppy.Enabled = IsItemRow(row)
            btn_delete_item.Enabled = True
            btn_delete_item.Text = "2. ลบรายการ"
        End If

    End Sub


    ''' <summary>
    ''' Deletion goes ahead on any answer other than No. After the row is removed, the levels and
    ''' totals are recalculated, the order reference is cleared when no items remain, and a blank
    ''' entry row is kept.
    ''' </summary>
    Private Sub btn_delete_item_Click(sender As Object, e As EventArgs) Handles btn_delete_item.Click
        If IsRelatedIVLocked() Then
            M_cd.msg_confirm("ใบขาย/เบิกนี้ถูกนำไปออก IV แล้ว ไม่สามารถลบรายการสินค้าได้", "แจ้งเตือน")
            Exit Sub
        End If

        If DataGridView1.CurrentCell Is Nothing Then Exit Sub

        Dim row As DataGridViewRow = DataGridView1.Rows(DataGridView1.CurrentCell.RowIndex)
        If Not IsItemRow(row) Then Exit Sub

        Dim itemName As String = GetGridText(row, 2)
        If GetGridText(row, 4) <> "" Then itemName &= " - " & GetGridText(row, 4)

        If M_cd.confirm("ยืนยันลบรายการสินค้า " & itemName & " ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
            Exit Sub
        End If

        DataGridView1.Rows.Remove(row)

        Rows_level()
        CalculateTotal()
        ClearCustomerOrderReferenceIfNoItems()
        EnsureBlankRow()
    End Sub

    ''' <summary>
    ''' Commits an open remark edit so that CellEndEdit saves it before the form closes; closing is
    ''' cancelled if the commit fails.
    ''' </summary>
    Private Sub SaleRemark_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If DataGridView1.CurrentCell IsNot Nothing AndAlso DataGridView1.CurrentCell.ColumnIndex = 8 AndAlso DataGridView1.IsCurrentCellInEditMode Then
            If Not DataGridView1.EndEdit() Then e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' The location list is reloaded for the row before the user edits column 7.
    ''' </summary>
    Private Sub DataGridView1_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles DataGridView1.CellBeginEdit
        If e.RowIndex >= 0 AndAlso e.ColumnIndex = 7 Then
            LoadSaleStockLocationItems(DataGridView1.Rows(e.RowIndex))
        End If
    End Sub

    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        ' Skips events raised while a merge or another end-edit is being handled, which also
        ' covers rows removed during that work.
        If e.RowIndex < 0 OrElse e.RowIndex >= DataGridView1.Rows.Count OrElse IsMergingSaleRows OrElse IsHandlingSaleCellEndEdit Then Exit Sub

        If e.ColumnIndex = 8 Then
            ' Remarks are saved immediately, with the sale ID passed only in Edit mode, and they
            ' skip the recalculation and merge steps below.
            SavePipeGridItemRemark(
                DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex),
                If(FormMode = "Edit", EditID, 0),
                False
            )
            Exit Sub
        End If

        IsHandlingSaleCellEndEdit = True
        Try
            Dim row As DataGridViewRow = DataGridView1.Rows(e.RowIndex)

            If e.ColumnIndex = 7 Then
                ApplyLocationFromGrid(row)
            End If

            If e.ColumnIndex = 9 OrElse e.ColumnIndex = 10 OrElse e.ColumnIndex = 11 Then
                CalculateRowTotal(row)
                CalculateTotal()
            End If

            Dim rowTag As SaleItemTag = TryCast(row.Tag, SaleItemTag)
            ' Rows are queued for merging after location or price edits, and after quantity edits
            ' only on rows created by copying (MergeAfterQuantityEdit).
            If e.ColumnIndex = 7 OrElse e.ColumnIndex = 10 OrElse
           (e.ColumnIndex = 9 AndAlso rowTag IsNot Nothing AndAlso rowTag.MergeAfterQuantityEdit) Then
                PendingSaleRowMerges.Add(row)
            End If
        Catch ex As Exception
            M_cd.msg_confirm("ปรับรายการสินค้าไม่สำเร็จ กรุณาตรวจสอบจำนวน ราคา และสถานที่เก็บ" & vbCrLf & ex.Message, "แจ้งเตือน")
        Finally
            IsHandlingSaleCellEndEdit = False
            ' Scheduling runs in Finally, so rows queued before an exception are still processed.
            SchedulePendingSaleRowMerges()
        End Try
    End Sub

    ''' <summary>
    ''' Merges are deferred through BeginInvoke so they run after the grid has left the current edit
    ''' event. Only one callback is queued at a time.
    ''' </summary>
    Private Sub SchedulePendingSaleRowMerges()
        If PendingSaleRowMerges.Count = 0 OrElse
       SaleMergeCallbackQueued OrElse IsProcessingPendingSaleMerges OrElse
       Not IsHandleCreated OrElse IsDisposed OrElse Disposing Then
            Exit Sub
        End If

        ' The flag is set before BeginInvoke so that a second end-edit does not queue a duplicate
        ' callback.
        SaleMergeCallbackQueued = True
        Try
            BeginInvoke(New MethodInvoker(AddressOf RunPendingSaleRowMerges))
        Catch ex As InvalidOperationException
            ' The form can close between the IsDisposed check and BeginInvoke.
            SaleMergeCallbackQueued = False
        End Try
    End Sub

    Private Sub RunPendingSaleRowMerges()
        SaleMergeCallbackQueued = False
        ' If the form or grid has been disposed, the queued rows are dropped.
        If IsDisposed OrElse Disposing OrElse DataGridView1.IsDisposed Then
            PendingSaleRowMerges.Clear()
            Exit Sub
        End If

        ' When focus is on the confirm button, the pending merges are discarded rather than run.
        If btn_confirm.ContainsFocus Then
            PendingSaleRowMerges.Clear()
            Exit Sub
        End If

        ' While a cell is still being edited, the rows stay queued, and they are picked up when a
        ' later CellEndEdit schedules the callback again.
        If IsHandlingSaleCellEndEdit OrElse DataGridView1.IsCurrentCellInEditMode OrElse DataGridView1.IsCurrentCellDirty Then Exit Sub
        ProcessPendingSaleRowMerges()
    End Sub

End Class
