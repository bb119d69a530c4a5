' Lets the user record, edit and print one deposit, with its product lines, against a single sale
' number. The caller sets the sale, and optionally a deposit, through PrepareForSale or
' PrepareForDeposit before the form loads. Load resets the form with Clear_TextBox, then
' LoadDeposit fills the header and grid from the database. Products arrive through get_product
' into grid rows whose Tag holds an ItemRowInfo; only those rows count as items. Confirm checks
' the user's permission column and validates the grid, then writes the header and replaces every
' item row in one transaction. EditID is the shared state: 0 means nothing saved yet, otherwise it
' holds the Deposit_ID being edited.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Globalization

Public Class frm_sale_deposit
    ''' <summary>
    ''' Set to "Edit" after a load or save, but the choice between insert and update is made from
    ''' EditID, not from this field.
    ''' </summary>
    Friend FormMode As String = "AddNew"
    ''' <summary>
    ''' Zero means no stored deposit. Otherwise it holds the Deposit_ID, which selects UPDATE over
    ''' INSERT, picks the permission column and enables the print menu.
    ''' </summary>
    Friend EditID As Integer = 0
    Private Const DefaultGridRowHeight As Integer = 28
    ''' <summary>
    ''' Kept apart from the textbox so that Clear_TextBox can put the same sale number back after a
    ''' reset.
    ''' </summary>
    Private _saleIDToOpen As String = ""
    ''' <summary>
    ''' When greater than zero, LoadDeposit opens exactly this deposit; zero makes it open the
    ''' newest deposit for the sale.
    ''' </summary>
    Private _depositIDToOpen As Integer = 0
    ''' <summary>
    ''' Re-entry guard for CellEndEdit while RecalculateRow writes the total cell.
    ''' </summary>
    Private _isUpdatingGrid As Boolean = False

    ''' <summary>
    ''' Stored in DataGridViewRow.Tag. The values saved for a row come from this object, not from
    ''' the visible ProductID and ProductName cells.
    ''' </summary>
    Private Class ItemRowInfo
        Public Property ProductID As String = ""
        Public Property ProductName As String = ""
    End Class

    ''' <summary>
    ''' Cell positions of the designer's grid columns; these must stay in step with the column
    ''' order. Rows_level writes cell 1 directly, which is RowNo.
    ''' </summary>
    Private Class GridColumnIndex
        Public Const Button As Integer = 0
        Public Const RowNo As Integer = 1
        Public Const ProductID As Integer = 2
        Public Const ProductName As Integer = 3
        Public Const Remark As Integer = 4
        Public Const Quantity As Integer = 5
        Public Const UnitPrice As Integer = 6
        Public Const ItemTotal As Integer = 7
    End Class

    ''' <summary>
    ''' Clears any deposit id, so Load shows the sale's newest deposit if one exists, else a blank
    ''' new entry. A null sale id becomes an empty string.
    ''' </summary>
    Friend Sub PrepareForSale(ByVal saleID As String)
        _depositIDToOpen = 0
        _saleIDToOpen = If(saleID, "").Trim()
        txt_SA_ID.Text = _saleIDToOpen
    End Sub

    Friend Sub PrepareForDeposit(ByVal depositID As Integer, ByVal saleID As String)
        _depositIDToOpen = depositID
        _saleIDToOpen = If(saleID, "").Trim()
        txt_SA_ID.Text = _saleIDToOpen
    End Sub

    ''' <summary>
    ''' Returns the form to new-entry state but keeps the sale number. It leaves one blank
    ''' placeholder row so the grid always has a row with the menu button. It does not reset
    ''' _depositIDToOpen.
    ''' </summary>
    Friend Sub Clear_TextBox()
        FormMode = "AddNew"
        EditID = 0
        txt_SA_ID.Text = _saleIDToOpen
        DateTimePicker_Deposit_Date.Value = Today
        txt_Payment_Ref.Text = ""
        txt_deposit_remark.Text = ""
        SetupComboBoxes()
        DataGridView1.Rows.Clear()
        AddNewRow()
        btn_Confirm.Text = "บันทึกมัดจำ"
        btn_Confirm.ForeColor = Color.Blue
    End Sub

    ''' <summary>
    ''' The lists are filled only once, because Clear_TextBox may run many times. The default
    ''' selections are still reapplied on every call.
    ''' </summary>
    Private Sub SetupComboBoxes()
        If ComboBox_Payment_Method.Items.Count = 0 Then
            ComboBox_Payment_Method.Items.AddRange(New Object() {"เงินสด", "เงินโอน", "บัตรเครดิต", "เช็ค", "อื่น ๆ"})
        End If
        If ComboBox_Deposit_Status.Items.Count = 0 Then
            ComboBox_Deposit_Status.Items.AddRange(New Object() {"ใช้งาน", "ยกเลิก"})
        End If
        ComboBox_Payment_Method.Text = "เงินสด"
        ComboBox_Deposit_Status.Text = "ใช้งาน"
    End Sub

    ''' <summary>
    ''' Calls M_cn.connect on every use, then returns Cn when the Swicht_ConnectionString_Control
    ''' setting is empty and Cn2 otherwise. The connection is used as returned and is neither opened
    ''' nor closed here.
    ''' </summary>
    Private Function ActiveConnection() As SqlConnection
        M_cn.connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            Return M_cn.Cn
        End If
        Return M_cn.Cn2
    End Function

    ''' <summary>
    ''' A row is an item only when its Tag is an ItemRowInfo with a non-blank ProductID. Placeholder
    ''' rows from AddNewRow have no Tag, so they are never saved, deleted or counted.
    ''' </summary>
    Private Function IsItemRow(ByVal row As DataGridViewRow) As Boolean
        If row Is Nothing OrElse row.Tag Is Nothing OrElse Not TypeOf row.Tag Is ItemRowInfo Then
            Return False
        End If
        Return Not String.IsNullOrWhiteSpace(DirectCast(row.Tag, ItemRowInfo).ProductID)
    End Function

    ''' <summary>
    ''' Appends a placeholder row that shows the button text and a 1-based row number, with no Tag.
    ''' </summary>
    Private Sub AddNewRow()
        Dim nextIndex As Integer = DataGridView1.Rows.Add()
        With DataGridView1.Rows(nextIndex)
            .Height = DefaultGridRowHeight
            .Cells(GridColumnIndex.Button).Value = "..."
            .Cells(GridColumnIndex.RowNo).Value = nextIndex + 1
        End With
    End Sub

    ''' <summary>
    ''' Renumbers every row after adds and deletes. For example, after row 2 of 3 is removed, the
    ''' old row 3 shows 2.
    ''' </summary>
    Private Sub Rows_level()
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            DataGridView1.Rows(i).Height = DefaultGridRowHeight
            DataGridView1.Rows(i).Cells(1).Value = i + 1
        Next
    End Sub

    ''' <summary>
    ''' If neither Prepare method was called, the sale number is taken from whatever the caller put
    ''' in txt_SA_ID. Clear_TextBox runs before loading, so a failed load still leaves a clean
    ''' new-entry form, with Confirm disabled.
    ''' </summary>
    Private Sub frm_sale_deposit_item_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If _saleIDToOpen = "" Then
            _saleIDToOpen = txt_SA_ID.Text.Trim()
        End If

        Clear_TextBox()
        If txt_SA_ID.Text.Trim() = "" Then
            M_cn.msg_error("ไม่พบเลขที่ขาย กรุณาบันทึกงานขายก่อนทำรายการมัดจำ", "ผิดพลาด")
            btn_Confirm.Enabled = False
            Exit Sub
        End If
        Try
            LoadDeposit()
            btn_Confirm.Enabled = True
        Catch ex As Exception
            btn_Confirm.Enabled = False
            M_cn.msg_error("โหลดข้อมูลมัดจำไม่สำเร็จ: " & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' TOP (1) with ORDER BY Deposit_ID DESC picks the newest match. For example, a sale with
    ''' deposits 5 and 9 opens 9 unless _depositIDToOpen is 5. With no match the method returns
    ''' early and the form stays in its new-entry state.
    ''' </summary>
    Private Sub LoadDeposit()
        Dim dt As New DataTable()
        Dim sql As String = "SELECT TOP (1) Deposit_ID, Deposit_Date, Payment_Method, Payment_Ref, Deposit_Remark, Deposit_Status " &
                            "FROM dbo.tb_Sale_Deposit WHERE SA_ID=@SA_ID"
        If _depositIDToOpen > 0 Then
            sql &= " AND Deposit_ID=@Deposit_ID"
        End If
        sql &= " ORDER BY Deposit_ID DESC"

        Using cmd As New SqlCommand(sql, ActiveConnection())
            cmd.Parameters.Add("@SA_ID", SqlDbType.NVarChar, 50).Value = txt_SA_ID.Text.Trim()
            If _depositIDToOpen > 0 Then
                cmd.Parameters.Add("@Deposit_ID", SqlDbType.Int).Value = _depositIDToOpen
            End If
            Using da As New SqlDataAdapter(cmd)
                da.Fill(dt)
            End Using
        End Using

        If dt.Rows.Count = 0 Then Return

        Dim row As DataRow = dt.Rows(0)
        ' From here on, Confirm runs an UPDATE of this deposit instead of an INSERT.
        FormMode = "Edit"
        EditID = Convert.ToInt32(row("Deposit_ID"))
        DateTimePicker_Deposit_Date.Value = Convert.ToDateTime(row("Deposit_Date"))
        ' The combo text is set straight from the stored value, even if that value is not one of
        ' the list entries.
        ComboBox_Payment_Method.Text = row("Payment_Method").ToString()
        txt_Payment_Ref.Text = row("Payment_Ref").ToString()
        txt_deposit_remark.Text = row("Deposit_Remark").ToString()
        ComboBox_Deposit_Status.Text = row("Deposit_Status").ToString()
        btn_Confirm.Text = "แก้ไขมัดจำ"
        btn_Confirm.ForeColor = Color.Red

        ' Item lines are read in insertion order, by Deposit_Item_ID, so they reappear in the
        ' order they were saved.
        Dim itemTable As New DataTable()
        Using cmd As New SqlCommand("SELECT Product_ID, Product_Name, Quantity, Unit_Price, Item_Total, Item_Remark " &
                                    "FROM dbo.tb_Sale_Deposit_item WHERE Deposit_ID=@Deposit_ID ORDER BY Deposit_Item_ID", ActiveConnection())
            cmd.Parameters.Add("@Deposit_ID", SqlDbType.Int).Value = EditID
            Using da As New SqlDataAdapter(cmd)
                da.Fill(itemTable)
            End Using
        End Using

        ' Clearing the grid removes the placeholder, so each AddItemRow call below appends a new
        ' row.
        DataGridView1.Rows.Clear()
        For Each itemRow As DataRow In itemTable.Rows
            AddItemRow(itemRow("Product_ID").ToString(),
                       itemRow("Product_Name").ToString(),
                       Convert.ToDecimal(itemRow("Quantity")),
                       Convert.ToDecimal(itemRow("Unit_Price")),
                       itemRow("Item_Remark").ToString())
        Next

        ' A deposit with no item lines still gets a placeholder row, so the menu button stays
        ' reachable.
        If DataGridView1.Rows.Count = 0 Then
            AddNewRow()
        End If
        Rows_level()
    End Sub

    ''' <summary>
    ''' Reuses the first non-item row, or else appends one. For example, with only the placeholder
    ''' at index 0, the first product fills row 0 and the next product appends row 1.
    ''' </summary>
    Private Function GetTargetRowIndex() As Integer
        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not IsItemRow(row) Then Return row.Index
        Next
        Return DataGridView1.Rows.Add()
    End Function

    ''' <summary>
    ''' Numbers are stored in the cells as formatted text, so every later read goes through
    ''' TryReadDecimal. For example, quantity 2 and price 1250.5 show "2.00", "1,250.50" and a total
    ''' of "2,501.00". The RowNo cell is left for Rows_level to fill.
    ''' </summary>
    Private Sub AddItemRow(ByVal productID As String, ByVal productName As String, ByVal quantity As Decimal,
                           ByVal unitPrice As Decimal, ByVal remark As String)
        Dim rowIndex As Integer = GetTargetRowIndex()
        With DataGridView1.Rows(rowIndex)
            .Tag = New ItemRowInfo With {.ProductID = productID, .ProductName = productName}
            .Height = DefaultGridRowHeight
            .Cells(GridColumnIndex.Button).Value = "..."
            .Cells(GridColumnIndex.ProductID).Value = productID
            .Cells(GridColumnIndex.ProductName).Value = productName
            .Cells(GridColumnIndex.Remark).Value = remark
            .Cells(GridColumnIndex.Quantity).Value = quantity.ToString("#,##0.00")
            .Cells(GridColumnIndex.UnitPrice).Value = unitPrice.ToString("#,##0.00")
            .Cells(GridColumnIndex.ItemTotal).Value = (quantity * unitPrice).ToString("#,##0.00")
        End With
    End Sub

    ''' <summary>
    ''' Entry point for adding a product by id. An id already in the grid is matched trimmed and
    ''' case-insensitively; it is not added again, and the cursor moves to that row's Quantity cell
    ''' instead. A new product gets quantity 1 and Prd_Sale as its price, or 0 when the price is
    ''' NULL.
    ''' </summary>
    Friend Sub get_product(ByVal ProductID As String)
        If String.IsNullOrWhiteSpace(ProductID) Then Exit Sub

        For Each existing As DataGridViewRow In DataGridView1.Rows
            If IsItemRow(existing) AndAlso DirectCast(existing.Tag, ItemRowInfo).ProductID.Equals(ProductID.Trim(), StringComparison.OrdinalIgnoreCase) Then
                DataGridView1.CurrentCell = existing.Cells(GridColumnIndex.Quantity)
                M_cn.msg_confirm("สินค้านี้อยู่ในรายการมัดจำแล้ว สามารถแก้จำนวนและราคาในตารางได้", "แจ้งเตือน")
                Exit Sub
            End If
        Next

        Dim tb_product As New DataTable()
        Using cmd As New SqlCommand("SELECT Prd_ID, Prd_Name, Prd_Sale FROM dbo.tb_Product WHERE Prd_ID=@Prd_ID", ActiveConnection())
            cmd.Parameters.Add("@Prd_ID", SqlDbType.NVarChar, 50).Value = ProductID.Trim()
            Using da As New SqlDataAdapter(cmd)
                da.Fill(tb_product)
            End Using
        End Using
        ' An unknown id leaves the grid unchanged.
        If tb_product.Rows.Count = 0 Then
            M_cn.msg_error("ไม่พบข้อมูลสินค้าที่เลือก", "ผิดพลาด")
            Exit Sub
        End If

        Dim Row As DataRow = tb_product.Rows(0)
        AddItemRow(Row("Prd_ID").ToString(),
                   Row("Prd_Name").ToString(),
                   1D,
                   If(IsDBNull(Row("Prd_Sale")), 0D, Convert.ToDecimal(Row("Prd_Sale"))),
                   "")
        ' Needed because a row appended by AddItemRow has no row number yet.
        Rows_level()
    End Sub

    ''' <summary>
    ''' Only the button column reacts. CurrentCell is moved first, so the menu's Opening handler and
    ''' the delete command both act on the clicked row; the menu opens just below the cell.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 OrElse e.ColumnIndex <> GridColumnIndex.Button Then Exit Sub

        DataGridView1.CurrentCell = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex)
        Dim rect = DataGridView1.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, True)
        ContextMenuStrip1.Show(DataGridView1, New Point(rect.Left, rect.Bottom))
    End Sub

    Private Sub btn_ad_item_Click(sender As Object, e As EventArgs) Handles btn_ad_item.Click
        ' Modal, with this form as owner; the selection dialog returns products through
        ' get_product.
        frm_sale_deposit_item_select.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Only item rows can be deleted, after a Yes/No confirmation. If the last row goes, a
    ''' placeholder is added so the grid is never empty.
    ''' </summary>
    Private Sub btn_delete_item_Click(sender As Object, e As EventArgs) Handles btn_delete_item.Click
        If DataGridView1.CurrentCell Is Nothing Then Exit Sub
        Dim rowIndex As Integer = DataGridView1.CurrentCell.RowIndex
        If rowIndex < 0 OrElse rowIndex >= DataGridView1.Rows.Count Then Exit Sub
        If Not IsItemRow(DataGridView1.Rows(rowIndex)) Then Exit Sub

        If MsgBox("ยืนยันลบรายการนี้ใช่หรือไม่?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "ยืนยันลบรายการ") = MsgBoxResult.No Then
            Exit Sub
        End If

        DataGridView1.Rows.RemoveAt(rowIndex)
        If DataGridView1.Rows.Count = 0 Then AddNewRow()
        Rows_level()
    End Sub

    ''' <summary>
    ''' Adding is always allowed. Deleting is enabled only when the current row is an item row, and
    ''' its label shows why when it is not.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        Dim hasItem As Boolean = DataGridView1.CurrentCell IsNot Nothing AndAlso IsItemRow(DataGridView1.Rows(DataGridView1.CurrentCell.RowIndex))
        btn_ad_item.Enabled = True
        btn_ad_item.Text = "1.เพิ่มรายการ"
        btn_delete_item.Enabled = hasItem
        btn_delete_item.Text = If(hasItem, "2.ลบรายการ", "2.ลบรายการ(ยังไม่มีสินค้า)")
    End Sub

    ''' <summary>
    ''' Tries the current culture first, then the invariant culture. NumberStyles.Number accepts
    ''' thousands separators and a sign, so the grid's own "1,250.50" reads back as 1250.50. A null
    ''' value becomes empty text and fails, leaving result at 0.
    ''' </summary>
    Private Function TryReadDecimal(ByVal value As Object, ByRef result As Decimal) As Boolean
        Dim text As String = If(value, "").ToString().Trim()
        Return Decimal.TryParse(text, NumberStyles.Number, CultureInfo.CurrentCulture, result) OrElse
               Decimal.TryParse(text, NumberStyles.Number, CultureInfo.InvariantCulture, result)
    End Function

    ''' <summary>
    ''' Text that cannot be parsed counts as 0, so the total shows "0.00", while the typed text
    ''' itself stays in the cell.
    ''' </summary>
    Private Sub RecalculateRow(ByVal row As DataGridViewRow)
        If Not IsItemRow(row) Then Exit Sub
        Dim quantity As Decimal
        If Not TryReadDecimal(row.Cells(GridColumnIndex.Quantity).Value, quantity) Then quantity = 0D
        Dim unitPrice As Decimal
        If Not TryReadDecimal(row.Cells(GridColumnIndex.UnitPrice).Value, unitPrice) Then unitPrice = 0D
        row.Cells(GridColumnIndex.ItemTotal).Value = (quantity * unitPrice).ToString("#,##0.00")
    End Sub

    ''' <summary>
    ''' Only edits to Quantity or UnitPrice recalculate, and only that row's total changes.
    ''' </summary>
    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        If _isUpdatingGrid OrElse e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex = GridColumnIndex.Quantity OrElse e.ColumnIndex = GridColumnIndex.UnitPrice Then
            _isUpdatingGrid = True
            RecalculateRow(DataGridView1.Rows(e.RowIndex))
            _isUpdatingGrid = False
        End If
    End Sub

    ''' <summary>
    ''' Returns the deposit total through depositAmount. It stops at the first bad row and moves the
    ''' cursor to the bad cell. Quantity must be above 0 and price may be 0, but the sum must be
    ''' above 0. For example, 2 × 100 plus 1 × 0 gives 200 and passes; all-zero prices are rejected.
    ''' Each valid row's total cell is rewritten on the way.
    ''' </summary>
    Private Function ValidateForm(ByRef depositAmount As Decimal) As Boolean
        If ComboBox_Payment_Method.Text.Trim() = "" Then
            M_cn.msg_error("กรุณาระบุช่องทางชำระเงิน", "ผิดพลาด")
            ComboBox_Payment_Method.Focus()
            Return False
        End If
        If ComboBox_Deposit_Status.Text.Trim() = "" Then
            M_cn.msg_error("กรุณาระบุสถานะมัดจำ", "ผิดพลาด")
            ComboBox_Deposit_Status.Focus()
            Return False
        End If

        Dim itemCount As Integer = 0
        ' Reset because the argument is ByRef and may hold a value from the caller.
        depositAmount = 0D
        For Each item As DataGridViewRow In DataGridView1.Rows
            If Not IsItemRow(item) Then Continue For
            itemCount += 1
            Dim quantity, unitPrice As Decimal
            If Not TryReadDecimal(item.Cells(GridColumnIndex.Quantity).Value, quantity) OrElse quantity <= 0 Then
                M_cn.msg_error("กรุณาระบุจำนวนมากกว่า 0 ที่รายการลำดับ " & (item.Index + 1).ToString(), "ผิดพลาด")
                DataGridView1.CurrentCell = item.Cells(GridColumnIndex.Quantity)
                Return False
            End If
            If Not TryReadDecimal(item.Cells(GridColumnIndex.UnitPrice).Value, unitPrice) OrElse unitPrice < 0 Then
                M_cn.msg_error("กรุณาระบุราคาให้ถูกต้องที่รายการลำดับ " & (item.Index + 1).ToString(), "ผิดพลาด")
                DataGridView1.CurrentCell = item.Cells(GridColumnIndex.UnitPrice)
                Return False
            End If
            item.Cells(GridColumnIndex.ItemTotal).Value = (quantity * unitPrice).ToString("#,##0.00")
            depositAmount += quantity * unitPrice
        Next

        If itemCount = 0 Then
            M_cn.msg_error("กรุณาเพิ่มรายการสินค้าอย่างน้อย 1 รายการ", "ผิดพลาด")
            Return False
        End If
        If depositAmount <= 0 Then
            M_cn.msg_error("ยอดมัดจำรวมต้องมากกว่า 0", "ผิดพลาด")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' The column name is one of two fixed literals chosen by EditID: Chk_9 when editing, Chk_1
    ''' when adding. The user name comes from the main form's status label. Only a stored value of
    ''' exactly 1 allows the action. No user row or a NULL value denies it and shows a warning.
    ''' </summary>
    Private Function CanConfirmDeposit() As Boolean
        Dim isEditMode As Boolean = EditID > 0
        Dim permissionField As String = If(isEditMode, "Chk_9", "Chk_1")
        Dim canConfirm As Boolean
        Using cmd As New SqlCommand("SELECT ISNULL(" & permissionField & ", 0) FROM tb_User_Account WHERE Username=@Username", ActiveConnection())
            cmd.Parameters.Add("@Username", SqlDbType.NVarChar, 100).Value = Frm_main.StatusLabel_Username.Text.Trim()
            Dim result As Object = cmd.ExecuteScalar()
            canConfirm = result IsNot Nothing AndAlso Not IsDBNull(result) AndAlso Convert.ToInt32(result) = 1
        End Using
        If Not canConfirm Then
            M_cn.msg_confirm(If(isEditMode, "คุณไม่ได้สิทธิ์ในการแก้ไขข้อมูลนี้ !", "คุณไม่ได้สิทธิ์ในการบันทึกข้อมูลนี้ !"), "แจ้งเตือน")
        End If
        Return canConfirm
    End Function

    ''' <summary>
    ''' Permission is checked before anything else. EndEdit then commits any cell still being
    ''' edited, so validation and saving read the values on screen.
    ''' </summary>
    Private Sub btn_Confirm_Click(sender As Object, e As EventArgs) Handles btn_Confirm.Click
        If Not CanConfirmDeposit() Then Exit Sub

        DataGridView1.EndEdit()
        Dim depositAmount As Decimal
        If Not ValidateForm(depositAmount) Then Exit Sub
        Dim actionText As String = If(EditID = 0, "บันทึก", "แก้ไข")
        If MsgBox("ยืนยัน" & actionText & "ค่ามัดจำจำนวน " & depositAmount.ToString("#,##0.00") & " บาท ใช่หรือไม่?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "ยืนยัน" & actionText & "มัดจำ") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' Header and items share one transaction, so either all of them are stored or none.
        Dim cn = ActiveConnection()
        Dim tr = cn.BeginTransaction()
        ' An insert sets EditID before the item rows are written. If anything fails, restoring the
        ' old value makes the next attempt insert again instead of updating a rolled-back id.
        Dim oldEditID As Integer = EditID
        Try
            Using cmd As New SqlCommand()
                cmd.Connection = cn
                cmd.Transaction = tr

                If EditID = 0 Then
                    cmd.CommandText = "INSERT INTO dbo.tb_Sale_Deposit (SA_ID, Deposit_Date, Deposit_Amount, Payment_Method, Payment_Ref, Deposit_Remark, Deposit_Status, Created_By) " &
                                      "VALUES (@SA_ID, @Deposit_Date, @Deposit_Amount, @Payment_Method, @Payment_Ref, @Deposit_Remark, @Deposit_Status, @Created_By); " &
                                      "SELECT CONVERT(int, SCOPE_IDENTITY());"
                Else
                    cmd.CommandText = "UPDATE dbo.tb_Sale_Deposit SET Deposit_Date=@Deposit_Date, Deposit_Amount=@Deposit_Amount, " &
                                      "Payment_Method=@Payment_Method, Payment_Ref=@Payment_Ref, Deposit_Remark=@Deposit_Remark, " &
                                      "Deposit_Status=@Deposit_Status, Updated_At=GETDATE() WHERE Deposit_ID=@Deposit_ID AND SA_ID=@SA_ID"
                    cmd.Parameters.Add("@Deposit_ID", SqlDbType.Int).Value = EditID
                End If

                AddHeaderParameters(cmd, depositAmount)
                If EditID = 0 Then
                    ' The batch's trailing SELECT returns SCOPE_IDENTITY as an int, which becomes
                    ' the new EditID.
                    EditID = Convert.ToInt32(cmd.ExecuteScalar())
                Else
                    ' The update matches both the id and the sale number. If no row is affected,
                    ' the exception leads to a rollback and an error message.
                    If cmd.ExecuteNonQuery() = 0 Then
                        Throw New InvalidOperationException("ไม่พบข้อมูลมัดจำที่ต้องการแก้ไข")
                    End If
                End If

                ' Item lines are replaced as a whole: every stored line for the deposit is
                ' deleted, then every item row in the grid is inserted. Clearing the parameters
                ' drops the header's parameters from the reused command.
                cmd.CommandText = "DELETE FROM dbo.tb_Sale_Deposit_item WHERE Deposit_ID=@DeleteDeposit_ID"
                cmd.Parameters.Clear()
                cmd.Parameters.Add("@DeleteDeposit_ID", SqlDbType.Int).Value = EditID
                cmd.ExecuteNonQuery()

                For Each item As DataGridViewRow In DataGridView1.Rows
                    If IsItemRow(item) Then
                        InsertItem(cmd, item)
                    End If
                Next
            End Using

            ' After the commit the form shows success, opens the receipt preview for the saved id
            ' and then closes.
            tr.Commit()
            FormMode = "Edit"
            btn_Confirm.Text = "แก้ไขมัดจำ"
            btn_Confirm.ForeColor = Color.Red
            M_cn.msg_ok(actionText & "ข้อมูลมัดจำเรียบร้อยแล้ว", "สำเร็จ")
            Print_preview_deposit(EditID)
            Me.Close()
        Catch ex As Exception
            ' Rollback has its own Try, so a failed rollback does not hide the original error
            ' message.
            Try
                tr.Rollback()
            Catch
            End Try
            EditID = oldEditID
            M_cn.msg_error(actionText & "ข้อมูลมัดจำไม่สำเร็จ: " & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' The same parameter set serves both the INSERT and the UPDATE, with the text lengths fixed
    ''' here and the date taken straight from the picker.
    ''' </summary>
    Private Sub AddHeaderParameters(ByVal command As SqlCommand, ByVal depositAmount As Decimal)
        command.Parameters.Add("@SA_ID", SqlDbType.NVarChar, 50).Value = txt_SA_ID.Text.Trim()
        command.Parameters.Add("@Deposit_Date", SqlDbType.DateTime).Value = DateTimePicker_Deposit_Date.Value
        AddDecimalParameter(command, "@Deposit_Amount", depositAmount)
        command.Parameters.Add("@Payment_Method", SqlDbType.NVarChar, 50).Value = ComboBox_Payment_Method.Text.Trim()
        command.Parameters.Add("@Payment_Ref", SqlDbType.NVarChar, 100).Value = txt_Payment_Ref.Text.Trim()
        command.Parameters.Add("@Deposit_Remark", SqlDbType.NVarChar, 500).Value = txt_deposit_remark.Text.Trim()
        command.Parameters.Add("@Deposit_Status", SqlDbType.NVarChar, 20).Value = ComboBox_Deposit_Status.Text.Trim()
        command.Parameters.Add("@Created_By", SqlDbType.NVarChar, 100).Value = Frm_main.StatusLabel_Username.Text.Trim()
    End Sub

    ''' <summary>
    ''' Reuses the caller's command and clears its parameters for each row. The TryReadDecimal
    ''' results are not checked again, because ValidateForm has already accepted these cells. EditID
    ''' must already hold the header id, and the item total is recomputed from quantity × price
    ''' rather than read from the cell.
    ''' </summary>
    Private Sub InsertItem(ByVal command As SqlCommand, ByVal row As DataGridViewRow)
        Dim quantity As Decimal
        TryReadDecimal(row.Cells(GridColumnIndex.Quantity).Value, quantity)
        Dim unitPrice As Decimal
        TryReadDecimal(row.Cells(GridColumnIndex.UnitPrice).Value, unitPrice)
        Dim item = DirectCast(row.Tag, ItemRowInfo)

        command.CommandText = "INSERT INTO dbo.tb_Sale_Deposit_item " &
                              "(Deposit_ID, SA_ID, Product_ID, Product_Name, Quantity, Unit_Price, Item_Total, Item_Remark) " &
                              "VALUES (@ItemDeposit_ID, @ItemSA_ID, @Product_ID, @Product_Name, @Quantity, @Unit_Price, @Item_Total, @Item_Remark)"
        command.Parameters.Clear()
        command.Parameters.Add("@ItemDeposit_ID", SqlDbType.Int).Value = EditID
        command.Parameters.Add("@ItemSA_ID", SqlDbType.NVarChar, 50).Value = txt_SA_ID.Text.Trim()
        command.Parameters.Add("@Product_ID", SqlDbType.NVarChar, 50).Value = item.ProductID
        command.Parameters.Add("@Product_Name", SqlDbType.NVarChar, 255).Value = item.ProductName
        AddDecimalParameter(command, "@Quantity", quantity)
        AddDecimalParameter(command, "@Unit_Price", unitPrice)
        AddDecimalParameter(command, "@Item_Total", quantity * unitPrice)
        command.Parameters.Add("@Item_Remark", SqlDbType.NVarChar, 500).Value = (If(row.Cells(GridColumnIndex.Remark).Value, "")).ToString().Trim()
        command.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Every quantity and money value is sent as a decimal with precision 18 and scale 2.
    ''' </summary>
    Private Sub AddDecimalParameter(ByVal command As SqlCommand, ByVal name As String, ByVal value As Decimal)
        Dim param = command.Parameters.Add(name, SqlDbType.Decimal)
        param.Precision = 18
        param.Scale = 2
        param.Value = value
    End Sub

    ''' <summary>
    ''' The drop-down menu opens only once a deposit has been saved or loaded.
    ''' </summary>
    Private Sub btn_Confirm_ArrowButtonClick(sender As Object, e As EventArgs) Handles btn_Confirm.ArrowButtonClick
        If EditID > 0 Then ContextMenuStrip2.Show(btn_Confirm, New Point(0, btn_Confirm.Height))
    End Sub

    ''' <summary>
    ''' Printing needs a stored deposit id; an unsaved form only shows a warning.
    ''' </summary>
    Private Sub btn_print_preview_deposit_Click(sender As Object, e As EventArgs) Handles btn_print_preview_deposit.Click
        If EditID = 0 Then
            M_cn.msg_confirm("กรุณาบันทึกข้อมูลมัดจำก่อนพิมพ์", "แจ้งเตือน")
            Exit Sub
        End If
        Print_preview_deposit(EditID)
    End Sub

    ''' <summary>
    ''' Preview failures are shown as a message and not rethrown, so the save path still reaches
    ''' Me.Close.
    ''' </summary>
    Private Sub Print_preview_deposit(ByVal _id As Integer)
        Try
            Dim frm = New PrinterSaleDepositReceipt()
            frm.Preview(_id)
        Catch ex As Exception
            M_cn.msg_error("แสดงตัวอย่างใบเสร็จรับเงินค่ามัดจำไม่สำเร็จ: " & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the print item in step with whether a deposit has been saved.
    ''' </summary>
    Private Sub ContextMenuStrip2_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip2.Opening
        btn_print_preview_deposit.Enabled = EditID > 0
    End Sub
End Class
