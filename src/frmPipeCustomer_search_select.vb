''' <summary>
''' Lists active customers whose code, name or short name contains the search text, and lets the
''' user pick one to send back to the form that opened it. Loading the form styles the grid and runs
''' an unfiltered search. The Enter key and the search button rerun the same search. Each grid row's
''' Tag carries the customer id and name. A click on the select column uses FormMode to hand the id
''' to the matching caller form, then closes this form.
''' </summary>
Public Class frmPipeCustomer_search_select
    ''' <summary>
    ''' Set by the caller before showing this form; it picks which form receives the chosen id. If
    ''' it matches none of the listed values, a select click only closes the form.
    ''' </summary>
    Friend FormMode As String = ""

    Private Sub frmPipeCustomer_search_select_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        ' กำหนดค่าเริ่มต้นของ DataGridView
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            ' กำหนดความกว้างของคอลัมน์
            .Columns(0).Width = 40
            .Columns(1).Width = 80
            .Columns(2).Width = 80
            .Columns(4).Width = 90
            .Columns(5).Width = 60
        End With

        ' With an empty search box the pattern becomes LIKE '%%', so every active customer is
        ' listed on open.
        Search_data_To_DataGridView1()
    End Sub
    Private Sub btn_create_Click(sender As Object, e As EventArgs) Handles btn_create.Click
        ' Opens the create form modally in AddNew mode after clearing its text boxes. This list is
        ' not reloaded here when it closes, so a new customer shows only after another search.
        With frmPipeCustomer_create_update
            .Clear_TextBox()
            .FormMode = "AddNew"
            .btn_confirm.Text = "บันทึกข้อมูล"
            .btn_confirm.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        ' Enter runs the same search as the button, so both always give the same results.
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True ' ป้องกันไม่ให้เกิดเสียง "ติ๊ง" เมื่อกด Enter
            Call Search_data_To_DataGridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Search_data_To_DataGridView1()
    End Sub
    Friend Sub Search_data_To_DataGridView1()
        Try
            Cursor.Current = Cursors.WaitCursor    ' เปลี่ยนรูปเคอร์เซอร์
            With DataGridView1

                Dim Search As String
                Search = M_gn.CleanTextinput(txt_search.Text)  ' ตัด Ensert ออก
                ' Doubling single quotes keeps the typed text inside the quoted LIKE literal. For
                ' example, O'Neil becomes O''Neil.
                Search = Replace(Search, "'", "''")
                Search = "(customer_code LIKE '%" + Search + "%' OR customer_name LIKE '%" + Search + "%'
                OR customer_short_name LIKE '%" + Search + "%')"

                ' Only rows with is_active=1 are returned, sorted by customer_name. The text
                ' filter is inserted into the WHERE clause as {0}.
                M_cd.Sql = String.Format("SELECT 
                    customer_id, 
                    customer_code,
                    customer_short_name,
                    customer_name, 
                    customer_remark, 
                    is_active, 
                    created_at, 
                    updated_at
                    FROM  dbo.tbl_pipe_customer
                    WHERE {0}
                    AND is_active=1
                    ORDER BY customer_name
                     ", Search)

                Dim DT As DataTable = M_cd.cmd_excuteTeDataTable()
                ' Rows are cleared before the refill, so an error after this point leaves the grid
                ' empty or half filled.
                .Rows.Clear()
                If DT.Rows.Count > 0 Then
                    Dim index As Int32
                    For index = 0 To DT.Rows.Count - 1
                        .Rows.Add()
                        .Rows(index).Height = 28
                        ' The Tag holds (id, name) as strings, which CellClick reads back. The
                        ' grid never shows the id itself.
                        .Rows(index).Tag = Tuple.Create(DT.Rows(index)("customer_id").ToString, DT.Rows(index)("customer_name").ToString)

                        ' Column 0 is a 1-based running number, not the database id. The third row
                        ' gets 3 whatever its customer_id is.
                        .Rows(index).Cells(0).Value = index + 1
                        .Rows(index).Cells(1).Value = DT.Rows(index)("customer_code").ToString()
                        .Rows(index).Cells(2).Value = DT.Rows(index)("customer_short_name").ToString()
                        .Rows(index).Cells(3).Value = DT.Rows(index)("customer_name").ToString()
                        .Rows(index).Cells(4).Value = DT.Rows(index)("customer_remark").ToString()

                    Next
                End If

            End With
        Catch ex As Exception
            Call M_cd.msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' This line sits outside the Try, so the cursor is restored even after an error message.
        Cursor.Current = Cursors.Default ' เปลี่ยนกลับเป็นรูปลูกศร
    End Sub

    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            ' ตรวจสอบว่าแถวถูกต้อง
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then
                Exit Sub
            End If

            ' เข้าถึงเซลล์ปัจจุบัน
            Dim DR As DataGridViewRow = .Rows(e.RowIndex)

            ' ตรวจสอบ Tag ของแถว
            If DR.Tag IsNot Nothing Then
                Dim tagData As Tuple(Of String, String) = DR.Tag
                _id = tagData.Item1
                _name = tagData.Item2
            Else
                _id = Nothing
                _name = Nothing
            End If

            ' ทำงานเมื่อคลิกที่คอลัมน์ "เลือก"
            If .Columns(e.ColumnIndex).HeaderText = "เลือก" Then
                ' Each branch calls get_data_customer with the id on the project-level default
                ' instance of the named form, not on this form's Owner.
                If FormMode = "frmPipeCustomerOrder" Then
                    Dim frm = frmPipeCustomerOrder
                    frm.get_data_customer(_id)

                ElseIf FormMode = "frmPipeCustomerOrderList" Then
                    Dim frm = frmPipeCustomerOrderList
                    frm.get_data_customer(_id)

                ElseIf FormMode = "frmPipeCustomerOrder_Item" Then
                    Dim frm = frmPipeCustomerOrder_Item
                    frm.get_data_customer(_id)

                ElseIf FormMode = "frmPipeSale" Then
                    Dim frm = frmPipeSale
                    frm.get_data_customer(_id)

                ElseIf FormMode = "frmPipeQuotation" Then
                    Dim frm = frmPipeQuotation
                    frm.get_data_customer(_id)

                ElseIf FormMode = "frmPipeSale_list" Then
                    Dim frm = frmPipeSale_list
                    frm.get_data_customer(_id)

                ElseIf FormMode = "frmPipeQuotation_list" Then
                    Dim frm = frmPipeQuotation_list
                    frm.get_data_customer(_id)

                ElseIf FormMode = "frmPipeSale_item" Then
                    Dim frm = frmPipeSale_item
                    frm.get_data_customer(_id)

                ElseIf FormMode = "frmPipeQuotation_item" Then
                    Dim frm = frmPipeQuotation_item
                    frm.get_data_customer(_id)


                ElseIf FormMode = "frmPipeInvoice_list" Then
                    Dim frm = frmPipeInvoice_list
                    frm.get_data_customer(_id)

                ElseIf FormMode = "frmPipeQuotation_item_select" Then
                    Dim frm = frmPipeQuotation_item_select
                    frm.get_data_customer(_id)

                ElseIf FormMode = "frmPipeInvoice_select_bill" Then
                    Dim frm = frmPipeInvoice_select_bill
                    frm.get_data_customer(_id)

                ElseIf FormMode = "frmPipeInvoice_item" Then
                    Dim frm = frmPipeInvoice_item
                    frm.get_data_customer(_id)

                ElseIf FormMode = "frmPipeBilling_list" Then
                    Dim frm = frmPipeBilling_list
                    frm.get_data_customer(_id)

                ElseIf FormMode = "frmPipeBilling_item" Then
                    Dim frm = frmPipeBilling_item
                    frm.get_data_customer(_id)


                ElseIf FormMode = "frmPipeReceipet_list" Then
                    Dim frm = frmPipeReceipet_list
                    frm.get_data_customer(_id)

                ElseIf FormMode = "frmPipeReceipet_item" Then
                    Dim frm = frmPipeReceipet_item
                    frm.get_data_customer(_id)

                ElseIf FormMode = "frmPipeCutStock" Then
                    ' ส่งไปที่ Owner (ถ้า frmPipeCut เป็น Owner)
                    Dim pf = TryCast(Me.Owner, frmPipeCut)
                    If pf IsNot Nothing Then
                        pf.SelectStockCustomer(_id)

                    End If
                ElseIf FormMode = "frmPipeRollStock" Then
                    ' ส่งไปที่ Owner (ถ้า frmPipeRoll เป็น Owner)
                    Dim pf = TryCast(Me.Owner, frmPipeRoll)
                    If pf IsNot Nothing Then
                        pf.SelectStockCustomer(_id)

                    End If

                End If

                ' Reached for every FormMode, matched or not, once the select column is clicked.
                Me.Close()

                Exit Sub
            End If
        End With
    End Sub

    ''' <summary>
    ''' Hold the id and name from the most recently clicked row. They are reset to Nothing when that
    ''' row has no Tag.
    ''' </summary>
    Private _id As String
    Private _name As String


End Class
