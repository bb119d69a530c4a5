' Saves a pipe receiving document from this form's header controls and item grid into SQL Server
' inside one transaction. Insert_into and Update_Table both recompute the footer totals and open
' the connection. They then write the header, rewrite the item rows through SaveReceiveItems and
' pass the document's stock movements to M_pipe_stock through SyncReceiveStockMovement. Any
' exception rolls the whole document back. Grid reads go through the GridColumnIndex positions and
' the GetGrid helpers, which turn blank or unparsable cells into "" or 0. Each item's location
' comes from its grid cell, or from the product record when that cell is empty.
Option Strict On
Option Explicit On

Imports System.Data.SqlClient

Partial Public Class frmPipeReceive
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fixed cell positions for DataGridView1. Every read in this class indexes cells by these
    ''' numbers, so if the grid's columns are reordered these constants must change with them.
    ''' </summary>
    Public Class GridColumnIndex
        Public Const ActionButton As Integer = 0
        Public Const RowNo As Integer = 1
        Public Const Location As Integer = 2
        Public Const ProductCode As Integer = 3
        Public Const ProductName As Integer = 4
        Public Const PipeSize As Integer = 5
        Public Const PipeGrade As Integer = 6
        Public Const WeightStd As Integer = 7
        Public Const WeightActual As Integer = 8
        Public Const PipeJoints As Integer = 9
        Public Const PipeBroken As Integer = 10
        Public Const PipeDefective As Integer = 11
        Public Const ItemRemark As Integer = 12
        Public Const Qty As Integer = 13
        Public Const UnitPrice As Integer = 14
        Public Const totaPrice As Integer = 15
    End Class

    Private Function ValidateReceiveItems() As Boolean
        Dim detailCount As Integer = 0

        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not IsReceiveItemRow(row) Then
                Continue For
            End If

            detailCount += 1
            Dim lineNo As Integer = detailCount
            Dim actualWeight As Decimal = GetGridDecimal(row, GridColumnIndex.WeightActual)
            Dim qty As Decimal = GetGridDecimal(row, GridColumnIndex.Qty)
            Dim unitCost As Decimal = GetGridDecimal(row, GridColumnIndex.UnitPrice)

            If actualWeight <= 0D Then
                M_cd.msg_confirm("กรุณาระบุน้ำหนักจริง actual มากกว่า 0 ในรายการลำดับที่ " & lineNo, "แจ้งเตือน")
                DataGridView1.CurrentCell = row.Cells(GridColumnIndex.WeightActual)
                DataGridView1.BeginEdit(True)
                Return False
            End If

            If qty <= 0D Then
                M_cd.msg_confirm("กรุณาระบุจำนวน Qty มากกว่า 0 ในรายการลำดับที่ " & lineNo, "แจ้งเตือน")
                DataGridView1.CurrentCell = row.Cells(GridColumnIndex.Qty)
                DataGridView1.BeginEdit(True)
                Return False
            End If

            ' Unit cost may be zero; only negative values are rejected, while weight and Qty must
            ' be strictly positive.
            If unitCost < 0D Then
                M_cd.msg_confirm("ราคา/หน่วย ต้องไม่ติดลบ ในรายการลำดับที่ " & lineNo, "แจ้งเตือน")
                DataGridView1.CurrentCell = row.Cells(GridColumnIndex.UnitPrice)
                DataGridView1.BeginEdit(True)
                Return False
            End If
        Next

        ' A grid with no qualifying rows is rejected even though no row failed a check.
        If detailCount = 0 Then
            M_cd.msg_confirm("กรุณาเพิ่มรายการสินค้าในตาราง !", "แจ้งเตือน")
            Return False
        End If

        Return True
    End Function

    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor

        Try
            ' Totals must be recalculated first, because AddReceiveHeaderParameters reads the
            ' footer text boxes rather than computing amounts itself.
            CalculateTotal()

            M_cd.connect()
            ' The number is written into the text box so that @receive_number and the documentNo
            ' read by SyncReceiveStockMovement both use this same value.
            txt_receive_number.Text = M_pipe_global.PreviewPipeDocNo("tbl_pipe_receive_header", "receive_number", "PRC", "MONTH")

            ' All commands in the save run on this connection and carry this transaction, so the
            ' header, items and stock sync commit or roll back together.
            Dim activeConnection As SqlConnection = GetActiveConnection()
            Dim transaction As SqlTransaction = activeConnection.BeginTransaction()
            Dim receiveID As Integer = 0

            Try
                Using cmd As New SqlCommand(GetInsertHeaderSql, activeConnection, transaction)
                    AddReceiveHeaderParameters(cmd)
                    ' The OUTPUT INSERTED.receive_id clause makes ExecuteScalar return the new
                    ' key, which then links the item rows and the stock sync and is used for
                    ' printing.
                    receiveID = CInt(cmd.ExecuteScalar())
                End Using

                SaveReceiveItems(receiveID, activeConnection, transaction)
                SyncReceiveStockMovement(receiveID, activeConnection, transaction)

                transaction.Commit()
            Catch ex As Exception
                ' The transaction is rolled back and the exception is rethrown so the outer
                ' handler shows the message; the form stays open with the user's entries intact.
                transaction.Rollback()
                Throw
            End Try

            ' These steps run only after the commit. An exception here is still reported by the
            ' outer handler as a save error, although the data is already stored.
            reset_list_bil_header()
            M_cd.msg_ok("บันทึกข้อมูลสำเร็จ", "สำเร็จ")
            M_pipe_preview_bill.Fuc_Print_Pipe_Receive(receiveID)
            Clear_TextBox()
            Me.Close()

        Catch ex As Exception
            M_cd.msg_confirm("การบันทึกผิดพลาด !: " & ex.Message, "แจ้งเตือน")
        Finally
            ' Runs on every path, including the early exit in Update_Table, so the connection is
            ' always closed and the cursor restored.
            M_cd.CloseConnect()
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same transactional flow as Insert_into, but targets the existing header EditID
    ''' and replaces its items.
    ''' </summary>
    Private Sub Update_Table()
        Cursor.Current = Cursors.WaitCursor

        Try
            CalculateTotal()

            M_cd.connect()

            Dim activeConnection As SqlConnection = GetActiveConnection()
            Dim transaction As SqlTransaction = activeConnection.BeginTransaction()

            Try
                Using cmd As New SqlCommand(GetUpdateHeaderSql, activeConnection, transaction)
                    AddReceiveHeaderParameters(cmd)
                    cmd.Parameters.AddWithValue("@receive_id", EditID)

                    ' Zero affected rows means no header has this EditID. The transaction is
                    ' rolled back before leaving, and Exit Sub still runs the Finally block.
                    If cmd.ExecuteNonQuery() = 0 Then
                        M_cd.msg_confirm("ไม่สามารถอัพเดตข้อมูลหัวใบได้ !", "แจ้งเตือน")
                        transaction.Rollback()
                        Exit Sub
                    End If
                End Using

                ' Every stored item of the document is deleted and the grid is reinserted, so the
                ' grid becomes the complete item list and rows removed from it are gone after
                ' saving.
                Using cmd As New SqlCommand("DELETE FROM tbl_pipe_receive_item WHERE receive_id = @receive_id", activeConnection, transaction)
                    cmd.Parameters.AddWithValue("@receive_id", EditID)
                    cmd.ExecuteNonQuery()
                End Using

                SaveReceiveItems(EditID, activeConnection, transaction)
                SyncReceiveStockMovement(EditID, activeConnection, transaction)

                transaction.Commit()
            Catch ex As Exception
                transaction.Rollback()
                Throw
            End Try

            reset_list_bil_header()
            M_cd.msg_ok("แก้ไขข้อมูลสำเร็จ", "สำเร็จ")
            M_pipe_preview_bill.Fuc_Print_Pipe_Receive(EditID)
            Clear_TextBox()
            Me.Close()

        Catch ex As Exception
            M_cd.msg_confirm("การอัพเดตข้อมูลผิดพลาด !: " & ex.Message, "แจ้งเตือน")
        Finally
            M_cd.CloseConnect()
            Cursor.Current = Cursors.Default
        End Try
    End Sub


    ''' <summary>
    ''' The list is refreshed only when the list form is enabled, so it shows the saved document.
    ''' </summary>
    Private Sub reset_list_bil_header()
        If frmPipeReceiveList.Enabled = True Then
            frmPipeReceiveList.Search_data_to_dataGridView1()
        End If
    End Sub

    ''' <summary>
    ''' Column order here matches the parameters added by AddReceiveHeaderParameters. The OUTPUT
    ''' clause returns the generated receive_id to Insert_into.
    ''' </summary>
    Private Function GetInsertHeaderSql() As String
        Return "
            INSERT INTO tbl_pipe_receive_header
            (
                receive_number,
                receive_date,
                receive_type,
                supplier_id,
                supplier_invoice_no,
                supplier_invoice_date,
                supplier_tax_invoice_no,
                supplier_tax_invoice_date,
                payment_type,
                credit_days,
                due_date,
                payment_status,
                reference_no,
                receive_remark,
                total_cost_before_discount,
                discount_amount,
                amount_after_discount,
                vat_type,
                vat_percent,
                vat_amount,
                net_total,
                receive_status,
                created_by
            )
            OUTPUT INSERTED.receive_id
            VALUES
            (
                @receive_number,
                @receive_date,
                @receive_type,
                @supplier_id,
                @supplier_invoice_no,
                @supplier_invoice_date,
                @supplier_tax_invoice_no,
                @supplier_tax_invoice_date,
                @payment_type,
                @credit_days,
                @due_date,
                @payment_status,
                @reference_no,
                @receive_remark,
                @total_cost_before_discount,
                @discount_amount,
                @amount_after_discount,
                @vat_type,
                @vat_percent,
                @vat_amount,
                @net_total,
                @receive_status,
                @created_by
            )
        "
    End Function

    ''' <summary>
    ''' receive_number is not in the SET list, so editing never changes the document number;
    ''' updated_at takes the database server's clock.
    ''' </summary>
    Private Function GetUpdateHeaderSql() As String
        Return "
            UPDATE tbl_pipe_receive_header SET
                receive_date = @receive_date,
                receive_type = @receive_type,
                supplier_id = @supplier_id,
                supplier_invoice_no = @supplier_invoice_no,
                supplier_invoice_date = @supplier_invoice_date,
                supplier_tax_invoice_no = @supplier_tax_invoice_no,
                supplier_tax_invoice_date = @supplier_tax_invoice_date,
                payment_type = @payment_type,
                credit_days = @credit_days,
                due_date = @due_date,
                payment_status = @payment_status,
                reference_no = @reference_no,
                receive_remark = @receive_remark,
                total_cost_before_discount = @total_cost_before_discount,
                discount_amount = @discount_amount,
                amount_after_discount = @amount_after_discount,
                vat_type = @vat_type,
                vat_percent = @vat_percent,
                vat_amount = @vat_amount,
                net_total = @net_total,
                receive_status = @receive_status,
                created_by = created_by,
                updated_at = GETDATE()
            WHERE receive_id = @receive_id
        "
    End Function

    ''' <summary>
    ''' One parameter set serves both the insert and the update statement. Text values are trimmed,
    ''' and dates keep only their date part.
    ''' </summary>
    Private Sub AddReceiveHeaderParameters(ByVal command As SqlCommand)
        command.Parameters.AddWithValue("@receive_number", txt_receive_number.Text.Trim())
        command.Parameters.AddWithValue("@receive_date", DateTime_receive_date.Value.Date)
        command.Parameters.AddWithValue("@receive_type", Combo_receive_type.Text.Trim())
        ' A SupplierID of 0 or less is stored as NULL. The value is cast to Object so that If()
        ' has a single result type under Option Strict.
        command.Parameters.AddWithValue("@supplier_id", If(SupplierID > 0, CType(SupplierID, Object), DBNull.Value))
        command.Parameters.AddWithValue("@supplier_invoice_no", txt_supplier_invoice_no.Text.Trim())
        command.Parameters.AddWithValue("@supplier_invoice_date", DateTime_supplier_invoice_date.Value.Date)
        command.Parameters.AddWithValue("@supplier_tax_invoice_no", txt_supplier_tax_invoice_no.Text.Trim())
        command.Parameters.AddWithValue("@supplier_tax_invoice_date", DateTime_supplier_tax_invoice_date.Value.Date)
        command.Parameters.AddWithValue("@payment_type", Combo_payment_type.Text.Trim())
        command.Parameters.AddWithValue("@credit_days", GetCreditDays())
        command.Parameters.AddWithValue("@due_date", DateTime_due_date.Value.Date)
        command.Parameters.AddWithValue("@payment_status", Combo_payment_status.Text.Trim())
        command.Parameters.AddWithValue("@reference_no", txt_reference_no.Text.Trim())
        command.Parameters.AddWithValue("@receive_remark", txt_receive_remark.Text.Trim())
        ' The footer amounts are parsed from their formatted text. Commas are removed first, and
        ' unparsable text becomes 0.
        command.Parameters.AddWithValue("@total_cost_before_discount", GetFooterAmount(txt_total_price))
        command.Parameters.AddWithValue("@discount_amount", GetDiscountAmount())
        command.Parameters.AddWithValue("@amount_after_discount", GetFooterAmount(txt_total_priceNext))
        ' vat_type receives the checkbox state as a Boolean.
        command.Parameters.AddWithValue("@vat_type", chk_vatType_include.Checked)
        command.Parameters.AddWithValue("@vat_percent", GetVatPercent())
        command.Parameters.AddWithValue("@vat_amount", GetVatAmount())
        command.Parameters.AddWithValue("@net_total", GetFooterAmount(txt_total_price_Grand))
        command.Parameters.AddWithValue("@receive_status", Combo_receive_status.Text.Trim())
        ' Only the insert stores this; the update keeps the original created_by.
        command.Parameters.AddWithValue("@created_by", M_pipe_production_process.GetPipeCurrentAccountFullName())
    End Sub

    ''' <summary>
    ''' Each footer box is overwritten only when the header row has that column and its value is not
    ''' NULL; otherwise the box keeps its current text.
    ''' </summary>
    Private Sub LoadReceiveFooterFromHeader(ByVal header As DataRow)
        txt_total_price.Text = If(header.Table.Columns.Contains("total_cost_before_discount") AndAlso Not IsDBNull(header("total_cost_before_discount")), M_gn.SafeToDoubleString(header("total_cost_before_discount"), "#,##0.00"), txt_total_price.Text)
        txt_total_priceNext.Text = If(header.Table.Columns.Contains("amount_after_discount") AndAlso Not IsDBNull(header("amount_after_discount")), M_gn.SafeToDoubleString(header("amount_after_discount"), "#,##0.00"), txt_total_priceNext.Text)
        txt_vatAmount.Text = If(header.Table.Columns.Contains("vat_amount") AndAlso Not IsDBNull(header("vat_amount")), M_gn.SafeToDoubleString(header("vat_amount"), "#,##0.00"), txt_vatAmount.Text)
        txt_total_price_Grand.Text = If(header.Table.Columns.Contains("net_total") AndAlso Not IsDBNull(header("net_total")), M_gn.SafeToDoubleString(header("net_total"), "#,##0.00"), txt_total_price_Grand.Text)
    End Sub

    ''' <summary>
    ''' Strips a percent sign, so "7%" gives 7. Commas are not removed here, and text that fails to
    ''' parse gives 0.
    ''' </summary>
    Private Function GetVatPercent() As Decimal
        Dim result As Decimal = 0D
        Decimal.TryParse(txt_vat_percent.Text.Replace("%", "").Trim(), result)
        Return result
    End Function

    ''' <summary>
    ''' Removes thousands separators, so "1,500.00" gives 1500.00. TryParse leaves the result at 0
    ''' on failure.
    ''' </summary>
    Private Function GetDiscountAmount() As Decimal
        Dim result As Decimal = 0D
        Decimal.TryParse(txt_discountAmount.Text.Replace(",", "").Trim(), result)
        Return result
    End Function

    Private Function GetVatAmount() As Decimal
        Dim result As Decimal = 0D
        Decimal.TryParse(txt_vatAmount.Text.Replace(",", "").Trim(), result)
        Return result
    End Function

    ''' <summary>
    ''' Used for the footer totals; it parses the same way as the discount and VAT amounts.
    ''' </summary>
    Private Function GetFooterAmount(ByVal textBox As TextBox) As Decimal
        Dim result As Decimal = 0D
        Decimal.TryParse(textBox.Text.Replace(",", "").Trim(), result)
        Return result
    End Function

    ''' <summary>
    ''' Inserts one tbl_pipe_receive_item row for each row that IsReceiveItemRow accepts, in grid
    ''' order.
    ''' </summary>
    Private Sub SaveReceiveItems(ByVal receiveID As Integer, ByVal activeConnection As SqlConnection, ByVal transaction As SqlTransaction)
        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not IsReceiveItemRow(row) Then
                Continue For
            End If

            ' The pipe id is read from row.Tag, not from a visible cell, and is 0 when the Tag is
            ' missing.
            Dim pipeID As Integer = GetRowPipeID(row)
            Dim locationID As Object = DBNull.Value
            Dim warehouseID As Object = DBNull.Value
            ' A location chosen in the grid takes priority and its warehouse is looked up.
            ' Otherwise both values come from the product record. If neither source has a value,
            ' the column gets NULL.
            locationID = GetRowLocationID(row)
            If Not IsDBNull(locationID) Then
                GetWarehouseInfoByLocation(locationID, activeConnection, transaction, warehouseID)
            Else
                GetPipeStorageInfo(pipeID, activeConnection, transaction, warehouseID, locationID)
            End If

            Using cmd As New SqlCommand("
                INSERT INTO tbl_pipe_receive_item
                (
                    receive_id,
                    pipe_id,
                    warehouse_id,
                    location_id,
                    quantity,
                    weight_std_kg,
                    weight_actual_kg,
                    pipe_joints,
                    pipe_broken,
                    pipe_defective,
                    unit_cost,
                    total_cost,
                    item_remark
                )
                VALUES
                (
                    @receive_id,
                    @pipe_id,
                    @warehouse_id,
                    @location_id,
                    @quantity,
                    @weight_std_kg,
                    @weight_actual_kg,
                    @pipe_joints,
                    @pipe_broken,
                    @pipe_defective,
                    @unit_cost,
                    @total_cost,
                    @item_remark
                )
            ", activeConnection, transaction)
                cmd.Parameters.AddWithValue("@receive_id", receiveID)
                cmd.Parameters.AddWithValue("@pipe_id", pipeID)
                cmd.Parameters.AddWithValue("@warehouse_id", warehouseID)
                cmd.Parameters.AddWithValue("@location_id", locationID)
                cmd.Parameters.AddWithValue("@quantity", GetGridDecimal(row, GridColumnIndex.Qty))
                cmd.Parameters.AddWithValue("@weight_std_kg", GetGridDecimal(row, GridColumnIndex.WeightStd))
                cmd.Parameters.AddWithValue("@weight_actual_kg", GetGridDecimal(row, GridColumnIndex.WeightActual))
                cmd.Parameters.AddWithValue("@pipe_joints", GetGridDecimal(row, GridColumnIndex.PipeJoints))
                cmd.Parameters.AddWithValue("@pipe_broken", GetGridDecimal(row, GridColumnIndex.PipeBroken))
                cmd.Parameters.AddWithValue("@pipe_defective", GetGridDecimal(row, GridColumnIndex.PipeDefective))
                cmd.Parameters.AddWithValue("@unit_cost", GetGridDecimal(row, GridColumnIndex.UnitPrice))
                ' total_cost is copied from the grid cell rather than recomputed from quantity and
                ' unit cost, so the grid must already hold the computed line total.
                cmd.Parameters.AddWithValue("@total_cost", GetGridDecimal(row, GridColumnIndex.totaPrice))
                cmd.Parameters.AddWithValue("@item_remark", GetGridText(row, GridColumnIndex.ItemRemark))
                cmd.ExecuteNonQuery()
            End Using
        Next
    End Sub

    Private Sub SyncReceiveStockMovement(ByVal receiveID As Integer, ByVal activeConnection As SqlConnection, ByVal transaction As SqlTransaction)
        Dim documentNo As String = txt_receive_number.Text.Trim()

        ' Without a document number, nothing is passed to the stock module.
        If documentNo = "" Then
            Return
        End If

        Dim stockItems As New List(Of PipeStockMovement)

        ' Movements are built only when the status text equals the received-status value.
        ' Otherwise an empty list is sent with the received flag set to False.
        If Combo_receive_status.Text.Trim() = "รับเข้าแล้ว" Then
            For Each row As DataGridViewRow In DataGridView1.Rows
                If Not IsReceiveItemRow(row) Then
                    Continue For
                End If

                Dim pipeID As Integer = GetRowPipeID(row)
                ' The location and warehouse are resolved the same way as in SaveReceiveItems, so
                ' the stock rows and the item rows agree.
                Dim locationID As Object = GetRowLocationID(row)
                Dim warehouseID As Object = DBNull.Value

                If Not IsDBNull(locationID) Then
                    GetWarehouseInfoByLocation(locationID, activeConnection, transaction, warehouseID)
                Else
                    GetPipeStorageInfo(pipeID, activeConnection, transaction, warehouseID, locationID)
                End If

                ' WeightStd is the grid's standard-weight cell multiplied by Qty, so a cell of 5.2
                ' with Qty 10 gives 52. WeightActual is taken as entered, and the item table
                ' stores the unmultiplied standard weight.
                stockItems.Add(New PipeStockMovement With {
                    .MoveDate = DateTime_receive_date.Value.Date,
                    .PipeID = pipeID,
                    .WarehouseID = warehouseID,
                    .LocationID = locationID,
                    .PipeStage = M_pipe_stock.GetPipeStage(pipeID, activeConnection, transaction),
                    .MoveType = "IN",
                    .Quantity = GetGridDecimal(row, GridColumnIndex.Qty),
                    .WeightStd = GetGridDecimal(row, GridColumnIndex.WeightStd) * GetGridDecimal(row, GridColumnIndex.Qty),
                    .WeightActual = GetGridDecimal(row, GridColumnIndex.WeightActual),
                    .Remark = GetGridText(row, GridColumnIndex.ItemRemark),
                    .CreatedBy = M_pipe_production_process.GetPipeCurrentAccountFullName()
                })
            Next
        End If

        ' Sent under the document type "PIPE_RECEIVE" with the number, the receive date and a flag
        ' saying whether the document counts as received.
        M_pipe_stock.SyncStockDocument(
            "PIPE_RECEIVE",
            documentNo,
            DateTime_receive_date.Value.Date,
            Combo_receive_status.Text.Trim() = "รับเข้าแล้ว",
            stockItems,
            activeConnection,
            transaction
        )
    End Sub

    ''' <summary>
    ''' The LEFT JOIN still returns the product's location when that location has no row in
    ''' tbl_pipe_location; in that case the warehouse is NULL. Only the first row is read. Each
    ''' ByRef output is overwritten only by a non-NULL value, so callers pre-set DBNull.
    ''' </summary>
    Private Sub GetPipeStorageInfo(ByVal pipeID As Integer, ByVal activeConnection As SqlConnection, ByVal transaction As SqlTransaction, ByRef warehouseID As Object, ByRef locationID As Object)
        Using cmd As New SqlCommand("
            SELECT
                prd.location_id,
                lct.warehouse_id
            FROM tbl_pipe_product prd
            LEFT JOIN tbl_pipe_location lct ON prd.location_id = lct.location_id
            WHERE prd.pipe_id = @pipe_id
        ", activeConnection, transaction)
            cmd.Parameters.AddWithValue("@pipe_id", pipeID)
            Using dr As SqlDataReader = cmd.ExecuteReader()
                If dr.Read() Then
                    If Not dr.IsDBNull(dr.GetOrdinal("warehouse_id")) Then
                        warehouseID = dr("warehouse_id")
                    End If

                    If Not dr.IsDBNull(dr.GetOrdinal("location_id")) Then
                        locationID = dr("location_id")
                    End If
                End If
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Returns a positive integer or DBNull. A cell that is blank, "0", negative or non-numeric
    ''' gives DBNull, which makes callers fall back to the product's stored location.
    ''' </summary>
    Private Function GetRowLocationID(ByVal row As DataGridViewRow) As Object
        If row Is Nothing Then
            Return DBNull.Value
        End If

        Dim locationValue As Object = row.Cells(GridColumnIndex.Location).Value
        If locationValue Is Nothing OrElse IsDBNull(locationValue) Then
            Return DBNull.Value
        End If

        Dim data As Integer = 0
        If Integer.TryParse(locationValue.ToString(), data) AndAlso data > 0 Then
            Return data
        End If

        Return DBNull.Value
    End Function

    ''' <summary>
    ''' Leaves warehouseID unchanged when the location is NULL or matches no row.
    ''' </summary>
    Private Sub GetWarehouseInfoByLocation(ByVal locationID As Object, ByVal activeConnection As SqlConnection, ByVal transaction As SqlTransaction, ByRef warehouseID As Object)
        If locationID Is Nothing OrElse IsDBNull(locationID) Then
            Return
        End If

        Using cmd As New SqlCommand("
            SELECT warehouse_id
            FROM tbl_pipe_location
            WHERE location_id = @location_id
        ", activeConnection, transaction)
            cmd.Parameters.AddWithValue("@location_id", locationID)
            Dim result As Object = cmd.ExecuteScalar()

            If result IsNot Nothing AndAlso Not IsDBNull(result) Then
                warehouseID = result
            End If
        End Using
    End Sub

    ''' <summary>
    ''' An empty connection-switch setting selects M_cd.Cn; any other value selects M_cd.Cn2. This
    ''' must match the connection that M_cd.connect opened.
    ''' </summary>
    Private Function GetActiveConnection() As SqlConnection
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            Return M_cd.Cn
        Else
            Return M_cd.Cn2
        End If
    End Function

    ''' <summary>
    ''' The grid's blank new-entry row is never an item. A row with a Tag counts even when its
    ''' product code is blank; otherwise a non-empty product code is required.
    ''' </summary>
    Private Function IsReceiveItemRow(ByVal row As DataGridViewRow) As Boolean
        If row Is Nothing OrElse row.IsNewRow Then
            Return False
        End If

        If row.Tag IsNot Nothing Then
            Return True
        End If

        Return GetGridText(row, GridColumnIndex.ProductCode) <> ""
    End Function

    ''' <summary>
    ''' The Tag must be a Tuple(Of String, String) whose Item1 holds the pipe id. Any other Tag
    ''' type, or text that does not parse, gives 0.
    ''' </summary>
    Private Function GetRowPipeID(ByVal row As DataGridViewRow) As Integer
        If row.Tag IsNot Nothing Then
            Dim infoPipe As Tuple(Of String, String) = TryCast(row.Tag, Tuple(Of String, String))
            If infoPipe IsNot Nothing Then
                Dim data As Integer = 0
                Integer.TryParse(infoPipe.Item1, data)
                Return data
            End If
        End If
        Return 0
    End Function

    ''' <summary>
    ''' An index outside the row's cells returns "" instead of throwing, and NULL or Nothing values
    ''' also give "".
    ''' </summary>
    Private Function GetGridText(ByVal row As DataGridViewRow, ByVal cellIndex As Integer) As String
        If row Is Nothing OrElse cellIndex < 0 OrElse cellIndex >= row.Cells.Count Then
            Return ""
        End If

        Dim value As Object = row.Cells(cellIndex).Value
        If value Is Nothing OrElse IsDBNull(value) Then
            Return ""
        End If

        Return value.ToString().Trim()
    End Function

    ''' <summary>
    ''' Commas are removed before parsing, so "1,250.75" gives 1250.75. Blank or non-numeric cells
    ''' give 0.
    ''' </summary>
    Private Function GetGridDecimal(ByVal row As DataGridViewRow, ByVal cellIndex As Integer) As Decimal
        Dim raw As String = GetGridText(row, cellIndex).Replace(",", "")
        Dim result As Decimal = 0D
        Decimal.TryParse(raw, result)
        Return result
    End Function
End Class
