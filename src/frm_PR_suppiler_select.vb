''' <summary>
''' A supplier picker dialog: it lists up to 100 rows of tbl_supplier, filtered by the search box,
''' in a grid whose hidden first column holds supplier_id. The list is loaded on activation and
''' again after typing. A click on the column headed "เลือก", or a double-click on any cell, reads
''' that row's id and calls supplier_select. supplier_select re-reads the full supplier record and
''' passes its values to whichever calling form matches the current text of Lbl_Title. The caller
''' has to set that title before showing this dialog, or the selection goes nowhere.
''' </summary>
Public Class frm_PR_suppiler_select
    ''' <summary>
    ''' Id of the most recently clicked row. It is read as a string, so a Nothing cell value
    ''' compares equal to "" and the selection is skipped.
    ''' </summary>
    Dim supplier_id As String
    ''' <summary>
    ''' Guard that stops Activated from reloading while a load is running or after a load has
    ''' failed.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False

    Private Sub frm_PR_suppiler_select_Load(sender As Object, e As EventArgs) Handles Me.Load

        Me.Icon = My.Resources.Home_icon

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            ' Column 0 carries supplier_id for the selection handlers and is never shown; column 1
            ' is the running row number.
            .Columns(0).Visible = False
            .Columns(1).Width = 40
            .Columns(2).Width = 90
            .Columns(3).Width = 400
        End With


    End Sub
    ''' <summary>
    ''' A right-click inside a cell makes that cell current and selects its whole row, so anything
    ''' that acts on the selection afterwards sees the row that was right-clicked.
    ''' </summary>
    Private Sub DataGridView1_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim hti As DataGridView.HitTestInfo = DataGridView1.HitTest(e.X, e.Y)

            ' Clicks on headers or on empty grid space have a hit type other than Cell and change
            ' nothing.
            If hti.Type = DataGridViewHitTestType.Cell Then
                DataGridView1.CurrentCell = DataGridView1.Rows(hti.RowIndex).Cells(hti.ColumnIndex)
                DataGridView1.Rows(hti.RowIndex).Selected = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Reloads on each activation while the previous load succeeded. The flag is set before
    ''' loading, and only a successful load clears it. After a failure, later activations exit
    ''' early, so the error box is not raised again every time the form regains focus.
    ''' </summary>
    Private Sub frm_supplier_list_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Call Get_Data_To_GridView1()
    End Sub

    Private Sub txt_search_Enter(sender As Object, e As EventArgs) Handles Txt_Search.Enter
        ' The box starts out showing the placeholder word. Clearing it on focus keeps that word
        ' from being used as a search term.
        If Txt_Search.Text = "ค้นหา" Then
            Txt_Search.Text = ""
            Txt_Search.ForeColor = Color.Black
        End If
    End Sub
    Private Sub Txt_Search_Leave(sender As Object, e As EventArgs) Handles Txt_Search.Leave
        ' Text that is empty or only whitespace is turned back into the placeholder when focus
        ' leaves.
        If String.IsNullOrWhiteSpace(Txt_Search.Text) Then
            M_gn.SetSearchPlaceholder(Txt_Search, "ค้นหา")
        End If
    End Sub
    ''' <summary>
    ''' Each key release hands the reload to M_gn.StartDelayedAction under a fixed name with a 1500
    ''' ms delay, instead of querying the database straight away.
    ''' </summary>
    Private Sub Txt_Search_KeyUp(sender As Object, e As KeyEventArgs) Handles Txt_Search.KeyUp
        M_gn.StartDelayedAction("frm_PR_suppiler_select_search", 1500, Sub()
                                                                           Call Get_Data_To_GridView1()
                                                                       End Sub)
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from tbl_supplier. The same cleaned search text is matched as a substring
    ''' against code, name, phone and remark, and at most 100 rows come back. Rows are added one by
    ''' one, and each receives the id, a 1-based sequence number, code, name and remark.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        ' GetSearchText receives the placeholder word, so a box still showing it is not searched
        ' for literally.
        Dim FilterValue As String = M_gn.GetSearchText(Txt_Search, "ค้นหา")
        Try
            Cursor.Current = Cursors.WaitCursor

            With DataGridView1
                Dim FileterSearch As String

                Dim cleanFilterValue As String = M_gn.CleanTextinput(FilterValue)
                FileterSearch = $"(supplier_code Like '%{cleanFilterValue}%'
                    OR supplier_name Like '%{cleanFilterValue}%'
                    OR supplier_phone Like '%{cleanFilterValue}%'
                    OR supplier_remark Like '%{cleanFilterValue}%')"

                M_cd.Sql = String.Format("select TOP(100) * from tbl_supplier WHERE {0}", FileterSearch)
                Dim tb_data As DataTable = M_cd.cmd_excuteTeDataTable
                ' Old rows are cleared only after the query has returned. If the query throws, the
                ' grid keeps its previous contents.
                .Rows.Clear()
                If tb_data.Rows.Count > 0 Then
                    For i As Integer = 0 To tb_data.Rows.Count - 1
                        .Rows.Add()
                        ' Each new row is the last one, so index i addresses it. For example, the
                        ' third result lands at index 2 and shows 3 in the number column.
                        .Rows(i).Height = 25
                        .Rows(i).Cells(0).Value = tb_data.Rows(i)("supplier_id").ToString
                        .Rows(i).Cells(1).Value = i + 1
                        .Rows(i).Cells(2).Value = tb_data.Rows(i)("supplier_code").ToString
                        .Rows(i).Cells(3).Value = tb_data.Rows(i)("supplier_name").ToString
                        .Rows(i).Cells(4).Value = tb_data.Rows(i)("supplier_remark").ToString
                    Next
                End If

            End With
            ' Reached only when the whole load succeeded, which re-enables reloading on the next
            ' activation.
            LoadErrorShown = False
        Catch ex As Exception
            M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Placed after the Try block so the wait cursor is reset on both success and error.
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        ' Header clicks report a row index of -1 and are ignored.
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView1
                Dim Total_Row As Integer = .Rows.Count
                supplier_id = ""
                supplier_id = .Rows(e.RowIndex).Cells(0).Value

                ' A single click selects only in the column headed "เลือก"; clicks in other
                ' columns just record the id.
                If .Columns(e.ColumnIndex).HeaderText = "เลือก" Then
                    If supplier_id <> "" Then
                        supplier_select()
                    End If
                End If
            End With
        End If

    End Sub
    ''' <summary>
    ''' A double-click selects from any column, using the same id read as the single-click path.
    ''' </summary>
    Private Sub DataGridView1_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDoubleClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView1
                Dim Total_Row As Integer = .Rows.Count
                supplier_id = ""
                supplier_id = .Rows(e.RowIndex).Cells(0).Value

                If supplier_id <> "" Then
                    supplier_select()
                End If
            End With
        End If
    End Sub
    ''' <summary>
    ''' Re-queries the supplier by id with quotes doubled, then routes the result according to
    ''' Lbl_Title. Each title is tested with its own If, so every matching block runs. The two
    ''' create forms receive id, code and name. The list and detail forms receive only the name and
    ''' then rerun their own search.
    ''' </summary>
    Private Sub supplier_select()
        Try
            M_cd.Sql = String.Format("select * from tbl_supplier Where supplier_id='" & supplier_id.Replace("'", "''") & "'")
            Dim tb_data As DataTable = M_cd.cmd_excuteTeDataTable
            Dim supplier_name As String
            ' Passes id, code and name to the purchase-request creation form through its default
            ' instance.
            If Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-ขอซื้อ" Then
                With frm_PR_Create_bill
                    ' Rows(0) throws when no record matches. The Catch below then shows the
                    ' message, and the dialog stays open because Close is never reached.
                    .supplier_id = tb_data.Rows(0)("supplier_id").ToString
                    .txt_suppiler_code.Text = tb_data.Rows(0)("supplier_code").ToString
                    .txt_suppiler_name.Text = tb_data.Rows(0)("supplier_name").ToString

                End With
            End If
            If Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-ชำระเงินสด" Then
                With frm_cash_create
                    .supplier_id = tb_data.Rows(0)("supplier_id").ToString
                    .txt_suppiler_code.Text = tb_data.Rows(0)("supplier_code").ToString
                    .txt_suppiler_name.Text = tb_data.Rows(0)("supplier_name").ToString
                    ' Only the cash form is asked to refresh its supplier display after the fields
                    ' are set.
                    .ShowName_suppiler()
                End With
            End If

            ' Read once here and reused by every name-only target below.
            supplier_name = tb_data.Rows(0)("supplier_name").ToString

            If Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-เลือกใบขอซื้อ" Then
                With frm_PO_select_prd_fromPR
                    .txt_suppiler_Name.Text = supplier_name
                    ' Each list or detail target gets the supplier name in its filter field and
                    ' then runs its own search, so it shows that supplier's documents right away.
                    .Search_Data_To_DataGridView1()
                End With
            End If

            If Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-เลือกใบสั่งซื้อ" Then
                With frm_invoice_AP_select_bill_PO
                    .combo_dealer_Name.Text = supplier_name
                    .Search_Data_To_DataGridView1()
                End With
            End If

            If Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-เลือกใบสั่งซื้อ" Then
                With frm_invoice_AP_select_bill_PO
                    .combo_dealer_Name.Text = supplier_name
                    .Search_Data_To_DataGridView1()
                End With
            End If

            If Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-เลือกใบสั่งซื้อ(PO)รับเข้าสินค้า" Then
                With frm_GRN_select_bill_PO
                    .txt_suppiler_Name.Text = supplier_name
                    .Search_Data_To_DataGridView1()
                End With
            End If

            If Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-เลือกใบแจ้งหนี้" Then
                With frm_Payment_select_bill_invoice
                    .combo_dealer_Name.Text = supplier_name
                    .Search_Data_To_DataGridView1()
                End With
            End If

            If Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-รายการใบขอซื้อ" Then
                With frm_PR_bill_list
                    .txt_suppiler_Name.Text = supplier_name
                    .Search_Data_To_DataGridView1()
                End With
            End If

            If Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-รายละเอืยดขอซื้อ" Then
                With frm_PR_detail
                    .txt_suppiler_Name.Text = supplier_name
                    .Search_Data_To_DataGridView1()
                End With
            End If

            If Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-รายการใบสั่งซื้อ" Then
                With frm_PO_bill_list
                    .combo_dealer_Name.Text = supplier_name
                    .Search_Data_To_DataGridView1()
                End With
            End If

            If Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-รายละเอืยดสั่งซื้อ" Then
                With frm_PO_detail
                    .txt_suppiler_Name.Text = supplier_name
                    .Search_Data_To_DataGridView1()
                End With
            End If

            If Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-รายการใบรับเข้า" Then
                With frm_GRN_bill_list
                    .txt_suppiler_Name.Text = supplier_name
                    .Search_Data_To_DataGridView1()
                End With
            End If

            If Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-รายละเอียดรับเข้า" Then
                With frm_GRN_detail
                    .txt_suppiler_Name.Text = supplier_name
                    .Search_Data_To_DataGridView1()
                End With
            End If


            If Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-ใบกำกับจากเจ้าหนี้" Then
                With frm_invoice_AP_bill_list
                    .combo_dealer_Name.Text = supplier_name
                    .Search_Data_To_DataGridView1()
                End With
            End If

            If Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-รายละเอียดแจ้งหนี้" Then
                With frm_invoice_AP_detail
                    .txt_suppiler_Name.Text = supplier_name
                    .Search_Data_To_DataGridView1()
                End With
            End If


            If Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-ใบชำระเครดิต" Then
                With frm_Payment_bill_list
                    .combo_dealer_Name.Text = supplier_name
                    .Search_Data_To_DataGridView1()
                End With
            End If

            If Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-รายการชำระเครดิต" Then
                With frm_Payment_credit_detail
                    .txt_suppiler_Name.Text = supplier_name
                    .Search_Data_To_DataGridView1()
                End With
            End If

            If Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-ใบชำระเงินสด" Then
                With frm_cash_bill_list
                    .txt_suppiler_Name.Text = supplier_name
                    .Search_Data_To_DataGridView1()
                End With
            End If

            If Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-รายกรชำระเงินสด" Then
                With frm_cash_detail
                    .txt_suppiler_Name.Text = supplier_name
                    .Search_Data_To_DataGridView1()
                End With
            End If

            If Lbl_Title.Text = "เลือรายชื่อผู้จำหน่าย-สรุปยอคค่าใช้จ่าย" Then
                With frm_detail_credit_cash
                    .txt_suppiler_Name.Text = supplier_name
                    .Search_Data_To_DataGridView1()
                End With
            End If



            ' Closes only after all matching targets were updated without error.
            Me.Close()
        Catch ex As Exception
            M_cd.msg_confirm("ผิดพลาด ! " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

End Class
