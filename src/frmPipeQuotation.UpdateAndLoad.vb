' Saves an edited pipe quotation and loads a stored one back into the form. LoadQuotationForEdit
' reads the header and its customer fields, sets EditID and FormMode, and fills the header
' controls. It then calls LoadQuotationItems, which refills DataGridView1 and attaches a
' QuotationItemTag to each row to hold pipe, warehouse, location and per-unit weight data that the
' grid does not show. UpdateQuotation later rewrites the header, deletes every stored item of
' EditID and reinserts the grid rows through SaveQuotationItems, all in one transaction. A
' quotation must therefore be loaded before an update, so that EditID and the row tags are set.
Partial Public Class frmPipeQuotation
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Column positions in DataGridView1, shared by the loader and the saver. They must match the
    ''' grid's actual column order, or values are written to and read from the wrong cells.
    ''' </summary>
    Private Class GridColumnIndex

        Public Const ActionButton As Integer = 0
        Public Const RowNo As Integer = 1
        Public Const ProductCode As Integer = 2
        Public Const PipeGrade As Integer = 3
        Public Const ProductName As Integer = 4
        Public Const ItemStatus As Integer = 5
        Public Const ItemRemark As Integer = 6
        Public Const Quantity As Integer = 7
        Public Const UnitPrice As Integer = 8
        Public Const DiscountAmount As Integer = 9
        Public Const TotalAmount As Integer = 10

    End Class

    ''' <summary>
    ''' Hidden per-row data stored in DataGridViewRow.Tag. SaveQuotationItems skips any row whose
    ''' Tag is not of this type.
    ''' </summary>
    Private Class QuotationItemTag

        ' ========================= Quotation DB Save =========================
        Public Property PipeID As Integer
        Public Property WarehouseID As Integer
        Public Property LocationID As Integer
        ''' <summary>
        ''' Weight in kg of one unit. The saved weight_actual_kg is this value times the row
        ''' quantity, so 12.5 with a quantity of 4 saves 50.
        ''' </summary>
        Public Property WeightActualPerUnit As Decimal

    End Class

    ''' <summary>
    ''' Writes the edited quotation for EditID. On success it refreshes the list, shows the preview
    ''' and closes the form. On failure it rolls back and keeps the form open.
    ''' </summary>
    Private Sub UpdateQuotation()

        Dim activeConnection As SqlClient.SqlConnection = Nothing
        Dim transaction As SqlClient.SqlTransaction = Nothing

        Try
            M_cd.connect()

            ' ========================= Quotation DB Save =========================
            activeConnection = If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2)

            If activeConnection.State <> ConnectionState.Open Then
                activeConnection.Open()
            End If

            ' The header update, item delete and item inserts all run in this transaction, so a
            ' failed insert leaves the stored quotation unchanged.
            transaction = activeConnection.BeginTransaction()

            Using cmd As New SqlClient.SqlCommand("", activeConnection, transaction)
                ' BuildHeaderCommand receives this command and returns the SQL text that the
                ' command then runs.
                cmd.CommandText = BuildHeaderCommand(cmd, True)
                cmd.ExecuteNonQuery()

                ' Items are replaced rather than matched. The old rows for EditID are deleted and
                ' the whole grid is inserted again, so item rows are recreated on every save.
                Using deleteCmd As New SqlClient.SqlCommand("DELETE FROM tbl_pipe_quotation_item WHERE quotation_id = @quotation_id", activeConnection, transaction)
                    deleteCmd.Parameters.AddWithValue("@quotation_id", EditID)
                    deleteCmd.ExecuteNonQuery()
                End Using

                SaveQuotationItems(EditID, activeConnection, transaction)

                transaction.Commit()
                ' Clearing the variable after Commit means the Catch block will not try to roll
                ' back a committed transaction if the list refresh or the message later throws.
                transaction = Nothing

                ' The list form is refreshed only when it is showing.
                If frmPipeQuotation_list.Visible = True Then
                    frmPipeQuotation_list.Search_data_to_dataGridView1()
                End If

                M_cd.msg_ok("แก้ไขใบเสนอราคา สำเร็จ", "สำเร็จ")

                ' Preview errors are caught separately. A failed preview is reported, but the
                ' committed changes stand and the form still closes.
                Try
                    M_pipe_preview_bill.Fuc_Print_preview_Quotation(EditID)
                Catch ex As Exception
                    M_cd.msg_confirm("Quotation print preview error: " & ex.Message, "แจ้งเตือน")
                End Try

                Me.Close()
            End Using

        Catch ex As Exception
            ' The variable is Nothing here when the failure came before BeginTransaction or after
            ' Commit. Rollback errors are ignored so that the original error message is still
            ' shown.
            If transaction IsNot Nothing Then
                Try
                    transaction.Rollback()
                Catch
                End Try
            End If

            M_cd.msg_confirm("แก้ไขใบเสนอราคาผิดพลาด: " & ex.Message, "แจ้งเตือน")

            ' ## Datagridview ##
            Call EnsureBlankRow()
        Finally
            If transaction IsNot Nothing Then transaction.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Inserts one item per grid row that passes IsItemRow and carries a QuotationItemTag; other
    ''' rows are dropped without notice. Values are read back from the grid cells through
    ''' GetGridText and GetGridDecimal. The method must run inside the caller's open transaction.
    ''' </summary>
    Private Sub SaveQuotationItems(quotationID As Integer,
                                   activeConnection As SqlClient.SqlConnection,
                                   transaction As SqlClient.SqlTransaction)

        For Each row As DataGridViewRow In DataGridView1.Rows

            ' ========================= Quotation DB Save =========================
            If IsItemRow(row) = False Then Continue For

            Dim itemTag As QuotationItemTag = TryCast(row.Tag, QuotationItemTag)
            If itemTag Is Nothing Then Continue For

            Using cmd As New SqlClient.SqlCommand("
                INSERT INTO tbl_pipe_quotation_item
                (
                    quotation_id, pipe_id, item_pipe_grade, item_product_name, warehouse_id, location_id,
                    quantity, weight_actual_kg, unit_price, discount_amount,
                    total_amount, item_status, item_remark
                )
                VALUES
                (
                    @quotation_id, @pipe_id, @item_pipe_grade, @item_product_name, @warehouse_id, @location_id,
                    @quantity, @weight_actual_kg, @unit_price, @discount_amount,
                    @total_amount, @item_status, @item_remark
                )
            ", activeConnection, transaction)
                cmd.Parameters.AddWithValue("@quotation_id", quotationID)
                cmd.Parameters.AddWithValue("@pipe_id", itemTag.PipeID)
                cmd.Parameters.AddWithValue("@item_pipe_grade", GetGridText(row, GridColumnIndex.PipeGrade))
                cmd.Parameters.AddWithValue("@item_product_name", GetGridText(row, GridColumnIndex.ProductName))
                ' Warehouse and location IDs of zero or less are stored as NULL. This mirrors the
                ' loader, which turns NULL into 0.
                cmd.Parameters.AddWithValue("@warehouse_id", If(itemTag.WarehouseID > 0, CObj(itemTag.WarehouseID), DBNull.Value))
                cmd.Parameters.AddWithValue("@location_id", If(itemTag.LocationID > 0, CObj(itemTag.LocationID), DBNull.Value))
                cmd.Parameters.AddWithValue("@quantity", GetGridDecimal(row, GridColumnIndex.Quantity))
                ' The total weight is rebuilt from the tagged per-unit weight, so it follows any
                ' quantity edited in the grid.
                cmd.Parameters.AddWithValue("@weight_actual_kg", itemTag.WeightActualPerUnit * GetGridDecimal(row, GridColumnIndex.Quantity))
                cmd.Parameters.AddWithValue("@unit_price", GetGridDecimal(row, GridColumnIndex.UnitPrice))
                cmd.Parameters.AddWithValue("@discount_amount", GetGridDecimal(row, GridColumnIndex.DiscountAmount))
                cmd.Parameters.AddWithValue("@total_amount", GetGridDecimal(row, GridColumnIndex.TotalAmount))
                ' An item with an empty status takes the header status from
                ' Combo_quotation_status.
                cmd.Parameters.AddWithValue("@item_status", If(GetGridText(row, GridColumnIndex.ItemStatus) = "", Combo_quotation_status.Text.Trim(), GetGridText(row, GridColumnIndex.ItemStatus)))
                cmd.Parameters.AddWithValue("@item_remark", GetGridText(row, GridColumnIndex.ItemRemark))
                cmd.ExecuteNonQuery()
            End Using
        Next

    End Sub

    ''' <summary>
    ''' Fills the form from one stored quotation and switches it to edit mode. If no header row
    ''' exists, it exits before changing EditID, FormMode or the grid.
    ''' </summary>
    Friend Sub LoadQuotationForEdit(quotationID As Integer)

        ' The LEFT JOIN keeps the quotation even when its customer row is missing. ISNULL then
        ' yields empty strings, so the customer ToString calls below never see DBNull.
        M_cd.Sql = "
            SELECT TOP (1)
                q.*,
                ISNULL(cus.customer_code, N'') AS customer_code,
                ISNULL(cus.customer_name, N'') AS customer_name,
                ISNULL(cus.customer_contact, N'') AS customer_contact,
                ISNULL(cus.customer_phone, N'') AS customer_phone
            FROM tbl_pipe_quotation_header q
            LEFT JOIN tbl_pipe_customer cus ON q.customer_id = cus.customer_id
            WHERE q.quotation_id = " & quotationID.ToString()
        Dim dtHeader As DataTable = CType(M_cd.cmd_excuteTeDataTable(), DataTable)
        If dtHeader.Rows.Count = 0 Then Exit Sub

        Dim row As DataRow = dtHeader.Rows(0)
        EditID = quotationID
        FormMode = "Edit"

        ' NULL foreign keys become 0, the value the rest of the form treats as "none".
        CustomerID = If(IsDBNull(row("customer_id")), 0, CInt(row("customer_id")))
        CustomerOrderID = If(IsDBNull(row("customer_order_id")), 0, CInt(row("customer_order_id")))
        txt_quotation_number.Text = row("quotation_number").ToString()
        ' The date pickers need a value, so NULL dates fall back to today.
        DateTime_quotation_date.Value = If(IsDBNull(row("quotation_date")), Today, CDate(row("quotation_date")))
        txt_customer_order_number.Text = row("customer_order_number").ToString()
        txt_customer_reference_no.Text = row("customer_reference_no").ToString()

        txt_customer_code.Text = row("customer_code").ToString()
        txt_customer_name.Text = row("customer_name").ToString()
        txt_customer_quotation_contact.Text = row("customer_contact").ToString()
        txt_customer_quotation_phone.Text = row("customer_phone").ToString()
        txt_delivery_address.Text = row("delivery_address").ToString()
        DateTime_delivery_date.Value = If(IsDBNull(row("delivery_date")), Today, CDate(row("delivery_date")))

        Combo_payment_type.Text = row("payment_type").ToString()
        Combo_payment_status.Text = row("payment_status").ToString()
        txt_credit_days.Text = If(IsDBNull(row("credit_days")), "0", row("credit_days").ToString())
        DateTime_due_date.Value = If(IsDBNull(row("due_date")), Today, CDate(row("due_date")))
        Combo_quotation_status.Text = row("quotation_status").ToString()

        txt_total_price.Text = FormatNumberValue(row("total_before_discount"))
        txt_discountAmount.Text = FormatNumberValue(row("discount_amount"))
        txt_total_priceNext.Text = FormatNumberValue(row("amount_after_discount"))
        ' A NULL vat_type leaves the include-VAT box unchecked.
        chk_vatType_include.Checked = Not IsDBNull(row("vat_type")) AndAlso CBool(row("vat_type"))
        ' The format drops trailing zeros, so 7 shows as "7 %" and 7.5 shows as "7.5 %".
        txt_vat_percent.Text = ToDecimal(row("vat_percent")).ToString("0.##") & " %"
        txt_vatAmount.Text = FormatNumberValue(row("vat_amount"))
        txt_total_price_Grand.Text = FormatNumberValue(row("net_total"))
        txt_quotation_remark.Text = row("quotation_remark").ToString()

        LoadQuotationItems(quotationID)

    End Sub

    ''' <summary>
    ''' Rebuilds the item grid for one quotation, ordered by quotation_item_id so that rows appear
    ''' in insert order.
    ''' </summary>
    Private Sub LoadQuotationItems(quotationID As Integer)

        M_cd.Sql = "
            SELECT
                itm.*,
                ISNULL(prd.pipe_code, N'') AS pipe_code,
                ISNULL(prd.pipe_name, N'') AS pipe_name,
                ISNULL(prd.pipe_grade, N'') AS pipe_grade,
                ISNULL(prd.pipe_size, N'') AS pipe_size,
                ISNULL(NULLIF(prd.pipe_weight_actual_kg, 0), prd.pipe_weight_std_kg) AS pipe_weight_actual_kg,
                ISNULL(itm.item_pipe_grade, N'') AS item_pipe_grade,
                ISNULL(itm.item_product_name, N'') AS item_product_name
            FROM tbl_pipe_quotation_item itm
            LEFT JOIN tbl_pipe_product prd ON itm.pipe_id = prd.pipe_id
            WHERE itm.quotation_id = " & quotationID.ToString() & "
            ORDER BY itm.quotation_item_id
        "
        Dim dtItems As DataTable = CType(M_cd.cmd_excuteTeDataTable(), DataTable)
        ' Existing rows are cleared first, so loading twice does not duplicate items.
        DataGridView1.Rows.Clear()

        For i As Integer = 0 To dtItems.Rows.Count - 1
            Dim rowIndex As Integer = DataGridView1.Rows.Add()
            Dim row As DataGridViewRow = DataGridView1.Rows(rowIndex)

            row.Tag = New QuotationItemTag With {
                .PipeID = If(IsDBNull(dtItems.Rows(i)("pipe_id")), 0, CInt(dtItems.Rows(i)("pipe_id"))),
                .WarehouseID = If(IsDBNull(dtItems.Rows(i)("warehouse_id")), 0, CInt(dtItems.Rows(i)("warehouse_id"))),
                .LocationID = If(IsDBNull(dtItems.Rows(i)("location_id")), 0, CInt(dtItems.Rows(i)("location_id"))),
                .WeightActualPerUnit = If(ToDecimal(dtItems.Rows(i)("quantity")) > 0, ToDecimal(dtItems.Rows(i)("weight_actual_kg")) / ToDecimal(dtItems.Rows(i)("quantity")), ToDecimal(dtItems.Rows(i)("pipe_weight_actual_kg")))
            }

            ' The text "..." fills the action-button cell of each loaded row.
            row.Cells(GridColumnIndex.ActionButton).Value = "..."
            row.Cells(GridColumnIndex.ProductCode).Value = dtItems.Rows(i)("pipe_code").ToString()
            ' Grade and display name come from helpers that take the whole data row, so they can
            ' choose between the item-level and product-level columns selected above.
            row.Cells(GridColumnIndex.PipeGrade).Value = GetPipeQuotationGrade(dtItems.Rows(i))
            row.Cells(GridColumnIndex.ProductName).Value = GetPipeQuotationDisplayName(dtItems.Rows(i))
            row.Cells(GridColumnIndex.ItemStatus).Value = dtItems.Rows(i)("item_status").ToString()
            row.Cells(GridColumnIndex.ItemRemark).Value = dtItems.Rows(i)("item_remark").ToString()
            ' Quantity is shown as a whole number with thousands separators, so 1234 shows as
            ' "1,234".
            row.Cells(GridColumnIndex.Quantity).Value = ToDecimal(dtItems.Rows(i)("quantity")).ToString("#,##0")
            row.Cells(GridColumnIndex.UnitPrice).Value = FormatNumberValue(dtItems.Rows(i)("unit_price"))
            row.Cells(GridColumnIndex.DiscountAmount).Value = FormatNumberValue(dtItems.Rows(i)("discount_amount"))
            row.Cells(GridColumnIndex.TotalAmount).Value = FormatNumberValue(dtItems.Rows(i)("total_amount"))
        Next

        ' ## Datagridview ##
        Call Rows_level()

        ' ## Datagridview ##
        Call EnsureBlankRow()

        ' Totals are calculated only after the grid is filled, so they reflect the loaded items.
        Call CalculateTotal()

    End Sub

End Class
