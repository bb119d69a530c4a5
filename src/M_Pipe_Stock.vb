' Keeps a per-document stock ledger (tbl_pipe_stock_movement) and running balances
' (tbl_pipe_stock_balance) in step. SyncStockDocument first undoes every movement already recorded
' for a document type and number by applying each in reverse to the balances, then deletes those
' ledger rows. Only if the document is confirmed does it check the new movements against available
' stock, then apply and log each one. Balances are keyed by pipe, warehouse, location and stage,
' with NULL matching NULL, and a missing balance row is created on first use. Every statement runs
' on the caller's connection and transaction, so that transaction decides whether reversal,
' deletion and new rows are kept together.
Option Strict On
Option Explicit On

Imports System.Data
Imports System.Data.SqlClient

Module M_pipe_stock
    Friend Const PipeDocTypeReceive As String = "PIPE_RECEIVE"
    Friend Const PipeDocTypeStockAdjust As String = "PIPE_STOCK_ADJUST"
    Friend Const PipeDocTypeSale As String = "PIPE_SALE"
    ''' <summary>
    ''' MoveType values. Balance, reversal and insert logic test only for OUT, so any other text,
    ''' including IN, is handled as incoming stock.
    ''' </summary>
    Friend Const PipeMoveTypeIn As String = "IN"
    Friend Const PipeMoveTypeOut As String = "OUT"

    ''' <summary>
    ''' Re-saving a document replaces its whole stock effect rather than diffing it. Because the
    ''' reversal runs before the isConfirmed test, saving a document as unconfirmed removes
    ''' everything it previously posted.
    ''' </summary>
    Friend Sub SyncStockDocument(docType As String,
                                 docNumber As String,
                                 moveDate As Date,
                                 isConfirmed As Boolean,
                                 movements As List(Of PipeStockMovement),
                                 activeConnection As SqlConnection,
                                 transaction As SqlTransaction)
        If docType.Trim = "" OrElse docNumber.Trim = "" Then Exit Sub

        ' Reversal must read the old ledger rows before DeleteStockMovement removes them. In the
        ' other order, the quantities needed to undo the balances would be gone.
        ReverseStockDocument(docType, docNumber, activeConnection, transaction)
        DeleteStockMovement(docType, docNumber, activeConnection, transaction)

        If Not isConfirmed Then Exit Sub
        If movements Is Nothing Then Exit Sub

        ' Validation runs after the reversal, so the document's own old quantities count as
        ' available again. For example, an old OUT of 5 against a balance of 0 is reversed to 5,
        ' and re-saving the same OUT of 5 passes.
        ValidateStockMovementsBeforeSave(movements, activeConnection, transaction)

        For Each movement In movements
            ' These are the same entries the validation skips, so they are neither checked nor
            ' posted.
            If movement Is Nothing OrElse movement.PipeID <= 0 Then Continue For
            ' For a Date, Nothing is the default value 1/1/0001, so a movement with no date takes
            ' the document date. The caller's object is changed in place.
            If movement.MoveDate = Nothing Then movement.MoveDate = moveDate

            ' Direction 1 applies the movement as given. The returned quantity balance, read after
            ' the update, becomes balance_after on this movement's ledger row.
            Dim balanceAfter As Decimal = ApplyStockBalance(movement, 1D, activeConnection, transaction)
            InsertStockMovement(docType, docNumber, movement, balanceAfter, activeConnection, transaction)
        Next
    End Sub

    ''' <summary>
    ''' Sums OUT quantities per balance key, so several lines drawing on the same balance are
    ''' checked together. Example: a balance of 10 with two OUT lines of 6 passes line by line, but
    ''' the total of 12 gives -2 and throws. IN lines in the same list are not counted against the
    ''' OUT total.
    ''' </summary>
    Friend Sub ValidateStockMovementsBeforeSave(movements As List(Of PipeStockMovement),
                                                activeConnection As SqlConnection,
                                                transaction As SqlTransaction)
        If movements Is Nothing Then Exit Sub
        If GetPipeAllowNegativeStock(activeConnection, transaction) Then Exit Sub

        Dim requiredByBalance As New Dictionary(Of String, Decimal)()
        Dim sampleByBalance As New Dictionary(Of String, PipeStockMovement)()

        For Each movement In movements
            If movement Is Nothing OrElse movement.PipeID <= 0 Then Continue For
            If movement.MoveType <> PipeMoveTypeOut Then Continue For
            If movement.Quantity <= 0D Then Continue For

            ' The key is built from trimmed text, and Nothing and DBNull both become an empty
            ' string, so they group together.
            Dim balanceKey As String = movement.PipeID.ToString() & "|" &
                                       SafeKeyValue(movement.WarehouseID) & "|" &
                                       SafeKeyValue(movement.LocationID) & "|" &
                                       SafeKeyValue(movement.PipeStage)

            If Not requiredByBalance.ContainsKey(balanceKey) Then
                requiredByBalance(balanceKey) = 0D
                ' The first movement for a key is kept only to supply key fields for the balance
                ' lookup and the pipe code in the message.
                sampleByBalance(balanceKey) = movement
            End If

            requiredByBalance(balanceKey) += movement.Quantity
        Next

        For Each balanceKey In requiredByBalance.Keys
            Dim sampleMovement As PipeStockMovement = sampleByBalance(balanceKey)
            Dim currentBalance As Decimal = GetCurrentQuantityBalance(sampleMovement, activeConnection, transaction)
            Dim nextBalance As Decimal = currentBalance - requiredByBalance(balanceKey)

            ' Throws on the first key that would go below zero. By then the reversal and deletion
            ' have already run on the same transaction.
            If nextBalance < 0D Then
                Dim pipeCodeText As String = GetPipeDisplayCode(sampleMovement.PipeID, activeConnection, transaction)

                Throw New InvalidOperationException(
                    "สต็อกสินค้าไม่เพียงพอ ไม่สามารถบันทึกให้ยอดติดลบได้" &
                    " (รหัสสินค้า=" & pipeCodeText &
                    ", คงเหลือ=" & currentBalance.ToString("0.##") &
                    ", ใช้=" & requiredByBalance(balanceKey).ToString("0.##") & ")")
            End If
        Next
    End Sub

    ''' <summary>
    ''' Turns a key part into text for the grouping key, mapping Nothing and DBNull to an empty
    ''' string.
    ''' </summary>
    Private Function SafeKeyValue(value As Object) As String
        If value Is Nothing OrElse IsDBNull(value) Then Return ""
        Return value.ToString().Trim()
    End Function

    ''' <summary>
    ''' Returns the pipe's product type name, for use as a stage value. It returns DBNull when the
    ''' id is not positive, when no product row exists, or when the type is missing or blank. It
    ''' returns Object so the result can go straight into a parameter that writes NULL.
    ''' </summary>
    Friend Function GetPipeStage(pipeID As Integer,
                                 activeConnection As SqlConnection,
                                 transaction As SqlTransaction) As Object
        If pipeID <= 0 Then Return DBNull.Value

        ' The LEFT JOIN still returns a row for a product with no type, giving NULL, which is then
        ' mapped to DBNull.
        Using sqlCmd As New SqlCommand("
            SELECT TOP 1 ty.type_name
            FROM tbl_pipe_product prd
            LEFT JOIN tbl_pipe_type ty ON prd.type_id = ty.type_id
            WHERE prd.pipe_id = @pipe_id
        ", activeConnection, transaction)
            sqlCmd.Parameters.AddWithValue("@pipe_id", pipeID)

            Dim result As Object = sqlCmd.ExecuteScalar()
            If result Is Nothing OrElse IsDBNull(result) OrElse result.ToString().Trim() = "" Then
                Return DBNull.Value
            End If

            Return result.ToString().Trim()
        End Using
    End Function

    ''' <summary>
    ''' Rebuilds each stored ledger row as a movement, reading the out or in columns according to
    ''' move_type. It then applies each one with direction -1. ValidateNegativeStockSetting exits
    ''' for direction &lt;= 0, so no stock check runs here, even when undoing an IN takes a balance
    ''' below zero.
    ''' </summary>
    Private Sub ReverseStockDocument(docType As String,
                                     docNumber As String,
                                     activeConnection As SqlConnection,
                                     transaction As SqlTransaction)
        Dim dt As DataTable

        Using sqlCmd As New SqlCommand("
            SELECT
                pipe_id,
                warehouse_id,
                location_id,
                pipe_stage,
                move_type,
                quantity_in,
                quantity_out,
                weight_in_std,
                weight_in_actual,
                weight_out_std,
                weight_out_actual
            FROM tbl_pipe_stock_movement
            WHERE doc_type = @doc_type
              AND doc_number = @doc_number
            ORDER BY move_id
        ", activeConnection, transaction)
            sqlCmd.Parameters.AddWithValue("@doc_type", docType)
            sqlCmd.Parameters.AddWithValue("@doc_number", docNumber)

            ' The whole result is loaded first, so no data reader is still open on the connection
            ' when the balance updates run.
            dt = New DataTable()
            Using da As New SqlDataAdapter(sqlCmd)
                da.Fill(dt)
            End Using

            For Each row As DataRow In dt.Rows
                Dim movement As New PipeStockMovement()
                movement.PipeID = ToInt(row("pipe_id"))
                ' DBNull is kept as is, so the key parameters match NULL columns through the IS
                ' NULL branches of the balance queries.
                movement.WarehouseID = NullIfDb(row("warehouse_id"))
                movement.LocationID = NullIfDb(row("location_id"))
                movement.PipeStage = NullIfDb(row("pipe_stage"))
                movement.MoveType = row("move_type").ToString()

                If movement.MoveType = PipeMoveTypeOut Then
                    movement.Quantity = ToDecimal(row("quantity_out"))
                    movement.WeightStd = ToDecimal(row("weight_out_std"))
                    movement.WeightActual = ToDecimal(row("weight_out_actual"))
                Else
                    movement.Quantity = ToDecimal(row("quantity_in"))
                    movement.WeightStd = ToDecimal(row("weight_in_std"))
                    movement.WeightActual = ToDecimal(row("weight_in_actual"))
                End If

                ' Direction -1 flips the sign. Reversing an OUT of 4 adds 4 back, and reversing an
                ' IN of 4 subtracts 4. The returned balance is not needed here.
                ApplyStockBalance(movement, -1D, activeConnection, transaction)
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Removes every ledger row for the document type and number pair, including rows just
    ''' reversed.
    ''' </summary>
    Private Sub DeleteStockMovement(docType As String,
                                    docNumber As String,
                                    activeConnection As SqlConnection,
                                    transaction As SqlTransaction)
        Using sqlCmd As New SqlCommand("
            DELETE FROM tbl_pipe_stock_movement
            WHERE doc_type = @doc_type
              AND doc_number = @doc_number
        ", activeConnection, transaction)
            sqlCmd.Parameters.AddWithValue("@doc_type", docType)
            sqlCmd.Parameters.AddWithValue("@doc_number", docNumber)
            sqlCmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Writes one ledger row. Quantity and weights go into the in or out columns by move type, and
    ''' the other side is zero. For example, an OUT of 3 gives quantity_in 0 and quantity_out 3.
    ''' </summary>
    Private Sub InsertStockMovement(docType As String,
                                    docNumber As String,
                                    movement As PipeStockMovement,
                                    balanceAfter As Decimal,
                                    activeConnection As SqlConnection,
                                    transaction As SqlTransaction)
        Using sqlCmd As New SqlCommand("
            INSERT INTO tbl_pipe_stock_movement
            (
                move_date,
                doc_type,
                doc_number,
                pipe_id,
                warehouse_id,
                location_id,
                pipe_stage,
                move_type,
                quantity_in,
                quantity_out,
                weight_in_std,
                weight_in_actual,
                weight_out_std,
                weight_out_actual,
                balance_after,
                remark,
                created_by
            )
            VALUES
            (
                @move_date,
                @doc_type,
                @doc_number,
                @pipe_id,
                @warehouse_id,
                @location_id,
                @pipe_stage,
                @move_type,
                @quantity_in,
                @quantity_out,
                @weight_in_std,
                @weight_in_actual,
                @weight_out_std,
                @weight_out_actual,
                @balance_after,
                @remark,
                @created_by
            )
        ", activeConnection, transaction)
            Dim isOut As Boolean = movement.MoveType = PipeMoveTypeOut

            ' The time part is dropped, so only the calendar date is stored.
            sqlCmd.Parameters.AddWithValue("@move_date", movement.MoveDate.Date)
            sqlCmd.Parameters.AddWithValue("@doc_type", docType)
            sqlCmd.Parameters.AddWithValue("@doc_number", docNumber)
            sqlCmd.Parameters.AddWithValue("@pipe_id", movement.PipeID)
            sqlCmd.Parameters.AddWithValue("@warehouse_id", movement.WarehouseID)
            sqlCmd.Parameters.AddWithValue("@location_id", movement.LocationID)
            sqlCmd.Parameters.AddWithValue("@pipe_stage", movement.PipeStage)
            sqlCmd.Parameters.AddWithValue("@move_type", movement.MoveType)
            sqlCmd.Parameters.AddWithValue("@quantity_in", If(isOut, 0D, movement.Quantity))
            sqlCmd.Parameters.AddWithValue("@quantity_out", If(isOut, movement.Quantity, 0D))
            sqlCmd.Parameters.AddWithValue("@weight_in_std", If(isOut, 0D, movement.WeightStd))
            sqlCmd.Parameters.AddWithValue("@weight_in_actual", If(isOut, 0D, movement.WeightActual))
            sqlCmd.Parameters.AddWithValue("@weight_out_std", If(isOut, movement.WeightStd, 0D))
            sqlCmd.Parameters.AddWithValue("@weight_out_actual", If(isOut, movement.WeightActual, 0D))
            sqlCmd.Parameters.AddWithValue("@balance_after", balanceAfter)
            sqlCmd.Parameters.AddWithValue("@remark", movement.Remark)

            ' If(x, "") treats Nothing as empty. A blank or missing creator falls back to the
            ' current account's full name.
            Dim createdBy As String = If(movement.CreatedBy, "").Trim()
            If createdBy = "" Then
                createdBy = M_pipe_production_process.GetPipeCurrentAccountFullName()
            End If
            sqlCmd.Parameters.AddWithValue("@created_by", createdBy)

            sqlCmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' The sign is the move-type sign times direction. An OUT of 5 with direction 1 gives -5. The
    ''' same OUT reversed (direction -1) gives +5, and an IN reversed gives -5. The weight deltas
    ''' use the same sign as the quantity delta.
    ''' </summary>
    Private Function ApplyStockBalance(movement As PipeStockMovement,
                                       direction As Decimal,
                                       activeConnection As SqlConnection,
                                       transaction As SqlTransaction) As Decimal
        Dim signAmount As Decimal = If(movement.MoveType = PipeMoveTypeOut, -1D, 1D) * direction
        Dim quantityDelta As Decimal = movement.Quantity * signAmount
        Dim weightStdDelta As Decimal = movement.WeightStd * signAmount
        Dim weightActualDelta As Decimal = movement.WeightActual * signAmount

        ' The check runs before the UPDATE, so the balance it reads is the value before this
        ' movement.
        ValidateNegativeStockSetting(movement, quantityDelta, direction, activeConnection, transaction)

        ' NULL-safe matching is written out because "column = NULL" is never true in SQL. Without
        ' it, rows with NULL key parts would never be updated.
        Using sqlCmd As New SqlCommand("
            UPDATE tbl_pipe_stock_balance SET
                quantity_balance = ISNULL(quantity_balance, 0) + @quantity_delta,
                weight_balance_std = ISNULL(weight_balance_std, 0) + @weight_std_delta,
                weight_balance_actual = ISNULL(weight_balance_actual, 0) + @weight_actual_delta,
                updated_at = GETDATE()
            WHERE pipe_id = @pipe_id
              AND ((warehouse_id = @warehouse_id) OR (warehouse_id IS NULL AND @warehouse_id IS NULL))
              AND ((location_id = @location_id) OR (location_id IS NULL AND @location_id IS NULL))
              AND ((pipe_stage = @pipe_stage) OR (pipe_stage IS NULL AND @pipe_stage IS NULL))
        ", activeConnection, transaction)
            AddBalanceKeyAndDeltaParameters(sqlCmd, movement, quantityDelta, weightStdDelta, weightActualDelta)

            ' When no row matches, a new balance row starts at the delta itself. For example, a
            ' first IN of 7 creates a row at 7, and reversing an IN of 7 with no row creates one
            ' at -7.
            If sqlCmd.ExecuteNonQuery() = 0 Then
                InsertStockBalance(movement, quantityDelta, weightStdDelta, weightActualDelta, activeConnection, transaction)
            End If
        End Using

        ' The balance is re-read after the change, so it includes every movement already applied
        ' earlier in the same sync.
        Return GetCurrentQuantityBalance(movement, activeConnection, transaction)
    End Function

    ''' <summary>
    ''' Per-movement stock check for forward OUT movements; reversals and incoming movements exit
    ''' early. Example: balance 3 and OUT of 5 gives a next balance of -2, so it throws with the
    ''' code, current balance and quantity.
    ''' </summary>
    Private Sub ValidateNegativeStockSetting(movement As PipeStockMovement,
                                             quantityDelta As Decimal,
                                             direction As Decimal,
                                             activeConnection As SqlConnection,
                                             transaction As SqlTransaction)
        If direction <= 0D Then Exit Sub
        If movement.MoveType <> PipeMoveTypeOut Then Exit Sub
        ' An OUT with zero or negative quantity gives a delta of zero or more, so it cannot lower
        ' the stock and is not checked.
        If quantityDelta >= 0D Then Exit Sub
        If GetPipeAllowNegativeStock(activeConnection, transaction) Then Exit Sub

        Dim currentBalance As Decimal = GetCurrentQuantityBalance(movement, activeConnection, transaction)
        Dim nextBalance As Decimal = currentBalance + quantityDelta
        If nextBalance >= 0D Then Exit Sub

        Dim pipeCodeText As String = GetPipeDisplayCode(movement.PipeID, activeConnection, transaction)

        Throw New InvalidOperationException(
            "สต็อกสินค้าไม่เพียงพอ ไม่สามารถบันทึกให้ยอดติดลบได้" &
            " (รหัสสินค้า=" & pipeCodeText &
            ", คงเหลือ=" & currentBalance.ToString("0.##") &
            ", ใช้=" & movement.Quantity.ToString("0.##") & ")")
    End Sub

    ''' <summary>
    ''' Reads the flag from the first tbl_setting row. No row or NULL gives False, so negative stock
    ''' is blocked by default. CBool turns a bit or numeric value into True when it is non-zero.
    ''' </summary>
    Private Function GetPipeAllowNegativeStock(activeConnection As SqlConnection,
                                               transaction As SqlTransaction) As Boolean
        Using sqlCmd As New SqlCommand("
            SELECT TOP 1 ISNULL(pipe_allow_negative_stock, 0)
            FROM tbl_setting
        ", activeConnection, transaction)
            Dim result As Object = sqlCmd.ExecuteScalar()
            If result Is Nothing OrElse IsDBNull(result) Then Return False
            Return CBool(result)
        End Using
    End Function

    ''' <summary>
    ''' Produces a code for error messages. An empty pipe_code becomes NULL through NULLIF, and
    ''' ISNULL then uses the id text. A missing product row gives "ID n", and an id that is not
    ''' positive gives "-".
    ''' </summary>
    Private Function GetPipeDisplayCode(pipeID As Integer,
                                        activeConnection As SqlConnection,
                                        transaction As SqlTransaction) As String
        If pipeID <= 0 Then Return "-"

        Using sqlCmd As New SqlCommand("
            SELECT TOP 1 ISNULL(NULLIF(pipe_code, ''), CONVERT(NVARCHAR(20), pipe_id))
            FROM tbl_pipe_product
            WHERE pipe_id = @pipe_id
        ", activeConnection, transaction)
            sqlCmd.Parameters.AddWithValue("@pipe_id", pipeID)

            Dim result As Object = sqlCmd.ExecuteScalar()
            If result Is Nothing OrElse IsDBNull(result) OrElse result.ToString().Trim() = "" Then
                Return "ID " & pipeID.ToString()
            End If

            Return result.ToString().Trim()
        End Using
    End Function

    ''' <summary>
    ''' Called only when no balance row exists, so the delta passed in becomes the row's opening
    ''' balance.
    ''' </summary>
    Private Sub InsertStockBalance(movement As PipeStockMovement,
                                   quantityBalance As Decimal,
                                   weightBalanceStd As Decimal,
                                   weightBalanceActual As Decimal,
                                   activeConnection As SqlConnection,
                                   transaction As SqlTransaction)
        Using sqlCmd As New SqlCommand("
            INSERT INTO tbl_pipe_stock_balance
            (
                pipe_id,
                warehouse_id,
                location_id,
                pipe_stage,
                quantity_balance,
                weight_balance_std,
                weight_balance_actual,
                updated_at
            )
            VALUES
            (
                @pipe_id,
                @warehouse_id,
                @location_id,
                @pipe_stage,
                @quantity_balance,
                @weight_balance_std,
                @weight_balance_actual,
                GETDATE()
            )
        ", activeConnection, transaction)
            sqlCmd.Parameters.AddWithValue("@pipe_id", movement.PipeID)
            sqlCmd.Parameters.AddWithValue("@warehouse_id", movement.WarehouseID)
            sqlCmd.Parameters.AddWithValue("@location_id", movement.LocationID)
            sqlCmd.Parameters.AddWithValue("@pipe_stage", movement.PipeStage)
            sqlCmd.Parameters.AddWithValue("@quantity_balance", quantityBalance)
            sqlCmd.Parameters.AddWithValue("@weight_balance_std", weightBalanceStd)
            sqlCmd.Parameters.AddWithValue("@weight_balance_actual", weightBalanceActual)
            sqlCmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' When no balance row matches, ExecuteScalar returns Nothing and ToDecimal maps it to 0. A
    ''' missing row therefore counts as zero stock.
    ''' </summary>
    Private Function GetCurrentQuantityBalance(movement As PipeStockMovement,
                                               activeConnection As SqlConnection,
                                               transaction As SqlTransaction) As Decimal
        Using sqlCmd As New SqlCommand("
            SELECT TOP 1 ISNULL(quantity_balance, 0)
            FROM tbl_pipe_stock_balance
            WHERE pipe_id = @pipe_id
              AND ((warehouse_id = @warehouse_id) OR (warehouse_id IS NULL AND @warehouse_id IS NULL))
              AND ((location_id = @location_id) OR (location_id IS NULL AND @location_id IS NULL))
              AND ((pipe_stage = @pipe_stage) OR (pipe_stage IS NULL AND @pipe_stage IS NULL))
        ", activeConnection, transaction)
            AddBalanceKeyParameters(sqlCmd, movement)

            Return ToDecimal(sqlCmd.ExecuteScalar())
        End Using
    End Function

    ''' <summary>
    ''' The key parameters share names with the SELECT, so the UPDATE matches exactly the rows the
    ''' balance lookup reads.
    ''' </summary>
    Private Sub AddBalanceKeyAndDeltaParameters(command As SqlCommand,
                                                movement As PipeStockMovement,
                                                quantityDelta As Decimal,
                                                weightStdDelta As Decimal,
                                                weightActualDelta As Decimal)
        AddBalanceKeyParameters(command, movement)
        command.Parameters.AddWithValue("@quantity_delta", quantityDelta)
        command.Parameters.AddWithValue("@weight_std_delta", weightStdDelta)
        command.Parameters.AddWithValue("@weight_actual_delta", weightActualDelta)
    End Sub

    ''' <summary>
    ''' The four key values are passed unchanged. DBNull values rely on the IS NULL branches in the
    ''' queries.
    ''' </summary>
    Private Sub AddBalanceKeyParameters(command As SqlCommand,
                                        movement As PipeStockMovement)
        command.Parameters.AddWithValue("@pipe_id", movement.PipeID)
        command.Parameters.AddWithValue("@warehouse_id", movement.WarehouseID)
        command.Parameters.AddWithValue("@location_id", movement.LocationID)
        command.Parameters.AddWithValue("@pipe_stage", movement.PipeStage)
    End Sub

    ''' <summary>
    ''' Maps both Nothing and DBNull to DBNull, so a value read from a row can be reused as a
    ''' NULL-capable parameter.
    ''' </summary>
    Private Function NullIfDb(value As Object) As Object
        If value Is Nothing OrElse IsDBNull(value) Then Return DBNull.Value
        Return value
    End Function

    ''' <summary>
    ''' Returns 0 for Nothing, DBNull or text that fails to parse. The text form is parsed with the
    ''' current culture, so "12.5" gives 12.5 where the period is the decimal separator.
    ''' </summary>
    Private Function ToDecimal(value As Object) As Decimal
        If value Is Nothing OrElse IsDBNull(value) Then Return 0D

        Dim result As Decimal = 0D
        Decimal.TryParse(value.ToString(), result)
        Return result
    End Function

    ''' <summary>
    ''' Returns 0 for Nothing, DBNull or unparsable text. Integer.TryParse accepts no decimal point,
    ''' so a value whose text is "3.0" also gives 0.
    ''' </summary>
    Private Function ToInt(value As Object) As Integer
        If value Is Nothing OrElse IsDBNull(value) Then Return 0

        Dim result As Integer = 0
        Integer.TryParse(value.ToString(), result)
        Return result
    End Function

End Module
