Public Class frmPipeCustomer
    Private _id As String
    Private _name As String
    Private Sub frmPipeCustomer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Columns 0 and 1 are frozen so the "..." menu column and the running number stay visible
        ' when the grid scrolls sideways. Sorting is turned off per column because the running
        ' numbers in column 1 are written once per search and would be out of order after a sort;
        ' reordering columns by dragging is still allowed.
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            .Columns(0).Frozen = True
            .Columns(1).Frozen = True

            For Each col As DataGridViewColumn In .Columns
                col.SortMode = DataGridViewColumnSortMode.NotSortable
            Next

            .AllowUserToOrderColumns = True
        End With
    End Sub


    ' Sub เพิ่มแถว
    Private Sub addNew_row(ByRef dgv As DataGridView)
        ' Used when a search returns nothing: the single row gets a "..." cell but no Tag, so
        ' clicking it clears _id and the context menu then disables edit and delete.
        Dim newRowIndex As Integer = dgv.Rows.Add()
        With dgv.Rows(newRowIndex)
            .Height = 28
            .Cells(0).Value = "..."
        End With
    End Sub

    ' Set while the Activated search runs, so the reactivation that follows closing an error
    ' message does not query again.
    Private _activatedSearchRunning As Boolean
    ''' <summary>
    ''' Closing the create or edit dialog reactivates this form, so the grid is reloaded after every
    ''' add or edit as well as on first show. The flag can be reset afterwards because the search
    ''' catches its own exceptions.
    ''' </summary>
    Private Sub frmPipeWarehouse_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If _activatedSearchRunning Then Exit Sub
        _activatedSearchRunning = True
        Search_data_To_DataGridView1()
        _activatedSearchRunning = False
    End Sub

    Private Sub btn_create_Click(sender As Object, e As EventArgs) Handles btn_create.Click
        Open_create()
    End Sub
    Private Sub btn_create2_Click(sender As Object, e As EventArgs) Handles btn_create2.Click
        Open_create()
    End Sub
    Private Sub Open_create()
        ' The same dialog instance is reused for add and edit, so its text boxes are cleared first
        ' to drop values left over from an earlier edit. ShowDialog blocks until the dialog
        ' closes.
        With frmPipeCustomer_create_update
            .Clear_TextBox()
            .FormMode = "AddNew"
            .btn_confirm.Text = "บันทึกข้อมูล"
            .btn_confirm.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        ' Character 13 is Enter; marking it handled keeps the key from being processed further by
        ' the text box.
        If e.KeyChar = CChar(ChrW(13)) Then
            e.Handled = True
            Search_data_To_DataGridView1()
        End If
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_data_To_DataGridView1()
    End Sub

    Friend Sub Search_data_To_DataGridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                ' Single quotes are doubled so the search text stays inside the SQL string
                ' literals. With empty text, each condition becomes LIKE '%%', which matches any
                ' non-null value, so all customers are listed except those whose four searched
                ' columns are all null.
                Dim txtSearch As String = Replace(CleanTextinput(txt_search.Text), "'", "''")
                Dim strWhere As String = $"(customer_code LIKE '%{txtSearch}%' OR customer_name LIKE '%{txtSearch}%' OR customer_short_name LIKE '%{txtSearch}%'  OR customer_phone LIKE '%{txtSearch}%')"

                Sql = $"SELECT 
                    customer_id, 
                    customer_code,
                    customer_name,
                    customer_short_name,
                    customer_contact,
                    customer_address,
                    customer_address2,
                    customer_phone,
                    customer_email,
                    customer_lineid,
                    customer_remark,
                    credit_day,
                    credit_limit,
                    customer_taxid,
                    customer_branch,
                    is_active, 
                    created_at, 
                    updated_at
                    FROM  dbo.tbl_pipe_customer
                    WHERE {strWhere}
                    ORDER BY customer_code,customer_name
                     "

                ' The query is passed through the shared Sql variable, which is set just before
                ' this call with no arguments. The grid is cleared only after the query returns,
                ' so a failing query leaves the previous rows in place.
                Dim dt As DataTable = cmd_excuteTeDataTable()
                .Rows.Clear()

                If dt.Rows.Count > 0 Then

                    ' Rows are added in the same order as the DataTable, so grid index i and data
                    ' row i match. For example, the third customer by code gets 3 in column 1.
                    For i As Integer = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28
                        ' The Tag holds the key and display name that the cell click handler
                        ' copies into _id and _name, so edit and delete do not depend on which
                        ' columns are visible.
                        .Rows(i).Tag = Tuple.Create(dt.Rows(i)("customer_id").ToString(), dt.Rows(i)("customer_name").ToString())
                        .Rows(i).Cells(1).Value = i + 1 'วน Run ลำดับ 
                        .Rows(i).Cells(2).Value = dt.Rows(i)("customer_code").ToString() 'รหัส
                        .Rows(i).Cells(3).Value = dt.Rows(i)("customer_short_name").ToString()

                        .Rows(i).Cells(4).Value = dt.Rows(i)("customer_name").ToString() 'ชื่อลูกค้า
                        ' Contact, phone, email and LINE ID share one cell, separated by single
                        ' spaces. For example, contact "A" and phone "081" with empty email and
                        ' LINE ID give "A 081" followed by two trailing spaces.
                        .Rows(i).Cells(5).Value = dt.Rows(i)("customer_contact") & " " & dt.Rows(i)("customer_phone") & " " & dt.Rows(i)("customer_email") & " " & dt.Rows(i)("customer_lineid")

                        .Rows(i).Cells(6).Value = dt.Rows(i)("customer_address").ToString() & " " & dt.Rows(i)("customer_address2").ToString()
                        .Rows(i).Cells(7).Value = dt.Rows(i)("credit_day").ToString()
                        .Rows(i).Cells(8).Value = dt.Rows(i)("credit_limit").ToString()
                        ' แปลงค่า IsActive
                        Dim isActive As Boolean = False
                        Dim coIs = 9
                        ' A null is_active stays False, so such customers show as inactive with an
                        ' orange-red cell.
                        If Not IsDBNull(dt.Rows(i)("is_active")) Then
                            isActive = Convert.ToBoolean(dt.Rows(i)("is_active"))
                        End If

                        ' แสดงค่าตามสถานะ
                        If isActive Then
                            .Rows(i).Cells(coIs).Value = "เปิดใช้งาน"
                            .Rows(i).Cells(coIs).Style.BackColor = Color.LightGreen
                        Else
                            .Rows(i).Cells(coIs).Value = "ปิดใช้งาน"
                            .Rows(i).Cells(coIs).Style.BackColor = Color.OrangeRed
                        End If

                        .Rows(i).Cells(10).Value = dt.Rows(i)("customer_remark").ToString()


                    Next

                Else
                    ' ไม่มีข้อมูล ให้เพิ่มแถวว่าง
                    addNew_row(DataGridView1)
                End If
            End With
        Catch ex As Exception
            ' The error is shown and the cursor is still reset below, because that line sits
            ' outside the Try.
            msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            ' A row index of -1 means the header was clicked, so nothing changes in that case.
            ' Rows without a Tag, such as the empty placeholder row, clear the selection so no
            ' stale id is edited or deleted.
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim row = .Rows(e.RowIndex)
                If row.Tag IsNot Nothing Then
                    Dim tuple = CType(row.Tag, Tuple(Of String, String))
                    _id = tuple.Item1
                    _name = tuple.Item2
                Else
                    _id = Nothing
                    _name = Nothing
                End If

                ' The menu opens at the mouse position only for the column headed "...". Clicking
                ' other cells just records the selected customer.
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    Dim ShowSubMenu As System.Drawing.Point
                    ShowSubMenu = New System.Drawing.Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip1.Show(ShowSubMenu)
                End If
            End If
        End With
    End Sub
    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        With frmPipeCustomer_create_update
            ' The customer is read again from the table instead of from the grid, because the grid
            ' holds only some of the fields, some of them merged. If no row is found, for example
            ' because the record has already been deleted, an error is shown and the dialog does
            ' not open.
            Sql = $"SELECT * FROM tbl_pipe_customer Where customer_id='" & Replace(_id, "'", "''") & "'"
            Dim dt As DataTable = cmd_excuteTeDataTable()
            If dt.Rows.Count = 0 Then
                msg_error($"ไม่พบข้อมูล ({_name}) !", "ผิดพลาด")
                Exit Sub
            End If

            .EditID = dt.Rows(0)("customer_id").ToString()
            .txt_code.Text = dt.Rows(0)("customer_code").ToString()

            .txt_name.Text = dt.Rows(0)("customer_name").ToString()
            .txt_short_name.Text = dt.Rows(0)("customer_short_name").ToString()
            .txt_contact.Text = dt.Rows(0)("customer_contact").ToString()
            .txt_address.Text = dt.Rows(0)("customer_address").ToString()
            ' The customer_address2 value is read only if the table returns that column; otherwise
            ' the field is set to an empty string.
            .txt_address2.Text = If(dt.Columns.Contains("customer_address2"), dt.Rows(0)("customer_address2").ToString(), "")
            .txt_phone.Text = dt.Rows(0)("customer_phone").ToString()
            .txt_email.Text = dt.Rows(0)("customer_email").ToString()
            .txt_lineID.Text = dt.Rows(0)("customer_lineid").ToString()
            .txt_remark.Text = dt.Rows(0)("customer_remark").ToString()
            .txt_credit_day.Text = dt.Rows(0)("credit_day").ToString()
            .txt_credit_limit.Text = dt.Rows(0)("credit_limit").ToString()
            .txt_taxID.Text = dt.Rows(0)("customer_taxid").ToString()
            .txt_branch.Text = dt.Rows(0)("customer_branch").ToString()

            ' A null is_active turns the toggle off. Otherwise the value's text is converted with
            ' CBool. SetToggleStatus is called after IsOn is set, so it receives the loaded value.
            .ToggleSwitch1.IsOn = Not IsDBNull(dt.Rows(0)("is_active")) AndAlso CBool(dt.Rows(0)("is_active").ToString())

            SetToggleStatus(.ToggleSwitch1)

            ' The code box is disabled in edit mode so the customer code cannot be changed.
            .txt_code.Enabled = False
            .FormMode = "Edit"
            .btn_confirm.Text = "แก้ไขข้อมูล"
            .btn_confirm.ForeColor = Color.Red
            .ShowDialog()
        End With
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' The permission rules are applied first, and the null check runs afterwards so that it
        ' decides last: with no customer selected, edit and delete are always disabled.
        ApplyPipeFactoryEditDeletePermission(btn_edit, btn_delete)
        If _id = Nothing Then
            btn_edit.Enabled = False
            btn_delete.Enabled = False
        End If

    End Sub

    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click
        'ตรวจสอบรายการนี้ถูกอ้างไปใช้งานแล้วใน ฟอมอื่น หรือไม่
        If DataIsUsed("tbl_pipe_customer_order_header", "customer_id", _id) Then
            msg_confirm($"=> ({_name}) ถูกนำไปใช้งานแล้ว ไม่สามารถลบได้ !", "แจ้งเตือน")
            Return
        End If

        ' Confirm ลบ
        If confirm($"คุณต้องการลบรายการ ( {_name} ) " & vbCrLf & vbCrLf & "   ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
        Sql = "delete from tbl_pipe_customer where customer_id='" & Replace(_id, "'", "''") & "'"
        ' x is the number of affected rows. Zero means no row matched _id, so the grid is not
        ' refreshed and an error is reported.
        Dim x As Integer = cmd_excuteNonquery()

        If x = 0 Then
            msg_error($"ไม่สามารถลบข้อมูล ({_name}) ได้ !", "ผิดพลาด")
            Exit Sub
        End If
        ' The grid is reloaded before the success message, so the deleted row is already gone when
        ' the message appears.
        Search_data_To_DataGridView1()
        msg_ok("ลบข้อมูลสำเร็จ", "สำเร็จ")
    End Sub

End Class
