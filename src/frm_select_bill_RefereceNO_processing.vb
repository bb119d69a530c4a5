''' <summary>
''' A picker dialog lists received stock bills in a chosen date range, and each bill's delivery
''' number if it has one. It reloads its grid on every activation and on Search. Clicking the select
''' column or double-clicking a row stores the bill number in the `bill_number` field.
''' `bill_nuber_select` then loads that bill's order and stock lines into `frm_product_delivery`,
''' asks that form to total them, and closes this dialog.
''' </summary>
Public Class frm_select_bill_RefereceNO_processing
    ''' <summary>
    ''' Reentrancy guard for the Activated handler, set only while that handler's reload runs.
    ''' </summary>
    Dim activating As Boolean = False
    ''' <summary>
    ''' Set by the two grid click handlers just before they call `bill_nuber_select`, which reads
    ''' it.
    ''' </summary>
    Dim bill_number As String
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub frm_select_bill_RefereceNO_processing_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        ' The range starts as the current month, so the first activation lists only this month's
        ' bills.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .Columns(0).Width = 40
            .Columns(4).Width = 60
        End With
    End Sub

    Private Sub frm_select_bill_slit_RefereceNO_order_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Closing a message box shown during this reload re-activates the form; that activation
        ' does not reload again.
        If activating Then Exit Sub
        ' Raised before the reload and cleared after it, so an activation fired during the reload
        ' hits the early exit.
        activating = True
        Call Get_Data_To_GridView1()
        activating = False
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Get_Data_To_GridView1()
    End Sub

    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor

            Dim search1 As String = GetdateStart(DateTimePicker1.Value)
            ' For a last day of 31 Jan, search2 is the start of 1 Feb, so rows at any time on 31
            ' Jan still pass the strict less-than test.
            Dim search2 As String = GetdateStart(DateTimePicker2.Value.AddDays(1))

            Dim Filter As String
            ' The column names refer to the CTE output. The end bound is the start of the day after the last chosen day.
            Filter = "product_date >= '" & search1 & "' AND product_date < '" & search2 & "'"

            With DataGridView1
                'Sql
                Sql = String.Format("WITH PST AS (
                    SELECT product_date, bill_number
                    FROM tbl_product_stock
                    WHERE status = 'received'
                    GROUP BY product_date, bill_number
                )
                select PST.product_date,PST.bill_number,(PDR.bill_number)as delivery_number from PST 
                LEFT JOIN tbl_product_delivery PDR ON PST.bill_number=PDR.bill_refereceNo
                WHERE {0} ORDER BY product_date DESC", Filter)

                ' The query text is placed in `Sql` immediately before this parameterless call.
                Dim dt As DataTable = cmd_excuteTeDataTable()
                ' Cleared before refilling, so an empty result leaves an empty grid rather than
                ' stale rows.
                .Rows.Clear()
                If dt.Rows.Count > 0 Then
                    For i As Integer = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28
                        ' Column 0 is a 1-based running number, not a database value.
                        .Rows(i).Cells(0).Value = i + 1
                        ' A date of 5 March 2024 shows as "05 Mar 24".
                        .Rows(i).Cells(1).Value = Format(dt.Rows(i).Item("product_date"), "dd MMM yy").ToString
                        .Rows(i).Cells(2).Value = dt.Rows(i).Item("bill_number").ToString
                        .Rows(i).Cells(3).Value = dt.Rows(i).Item("delivery_number").ToString
                        .Rows(i).Cells(2).Style.ForeColor = Color.Blue
                    Next
                End If
            End With
        Catch ex As Exception
            ' Every exception lands here, so the cursor reset below runs whether or not the load
            ' failed.
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    Private Function FormatQuantity(value As Object) As String
        ' DBNull and zero both yield "0.00"; 1234.5 yields "1,234.50".
        If IsDBNull(value) OrElse Convert.ToDouble(value) = 0 Then
            Return "0.00"
        Else
            Return CDbl(value).ToString("#,##0.00") ' แสดงเป็นจำนวนคั่นหลักพัน ทศนิยม 2 ตำแหน่ง
        End If
    End Function

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView1
                'VAR
                Dim no_lastrows As Integer = .Rows.Count
                bill_number = ""

                ' The bill number is taken from column 2 for any clicked cell, even when no
                ' selection follows.
                bill_number = .Rows(e.RowIndex).Cells(2).Value
                ' Only a click in the column whose header text equals this literal triggers the
                ' transfer; other cells just update the field.
                If .Columns(e.ColumnIndex).HeaderText = "เลือก" Then
                    If Not String.IsNullOrEmpty(bill_number) Then
                        bill_nuber_select()
                    End If
                End If
            End With
        End If
    End Sub

    Private Sub DataGridView1_CellMouseDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDoubleClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView1
                ' A double-click on any cell of a row triggers the transfer, unlike the single
                ' click.
                bill_number = .Rows(e.RowIndex).Cells(2).Value.ToString
                If Not String.IsNullOrEmpty(bill_number) Then
                    bill_nuber_select()
                End If
            End With
        End If
    End Sub

    Private Sub bill_nuber_select()
        ' Writes go to the default instance of the delivery form, replacing its bill number text
        ' and grid contents.
        With frm_product_delivery
            .txt_bill_number_RefereceNO.Text = bill_number
            With .DataGridView1
                'Sql
                Sql = String.Format("SELECT 
                    POR.bill_order_id, 
                    POR.bill_number, 
                    POR.bill_date,
                    PST.product_id, 
                    PST.product_location, 
			        PST.coil_number,
                    PST.product_weight_unit, 
                    PST.quantity_in,
			        (PST.quantity_in * product_weight_unit)as total_weight,
                    PST.product_remark,
                    PT.product_code, 
                    PT.product_name, 
                    PT.product_group, 
                    PT.product_size, 
                    PT.product_unit
                FROM 
                    dbo.tbl_product_order AS POR 
                    LEFT OUTER JOIN dbo.tbl_product_stock AS PST 
                        ON POR.bill_number = PST.bill_number 
                    LEFT OUTER JOIN dbo.tbl_product AS PT 
                        ON PST.product_id = PT.product_id
                    WHERE POR.bill_number='" & bill_number.Replace("'", "''") & "'")

                Dim dt As DataTable = cmd_excuteTeDataTable()
                .Rows.Clear()
                If dt.Rows.Count > 0 Then
                    For i As Integer = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 26
                        ' Column 1 gets the product id, and column 2 gets a 1-based running
                        ' number.
                        .Rows(i).Cells(1).Value = dt.Rows(i).Item("product_id").ToString
                        .Rows(i).Cells(2).Value = i + 1
                        .Rows(i).Cells(3).Value = dt.Rows(i).Item("product_location").ToString
                        .Rows(i).Cells(4).Value = dt.Rows(i).Item("coil_number").ToString
                        .Rows(i).Cells(5).Value = dt.Rows(i).Item("product_code").ToString
                        .Rows(i).Cells(6).Value = dt.Rows(i).Item("product_name").ToString
                        .Rows(i).Cells(7).Value = dt.Rows(i).Item("product_unit").ToString
                        .Rows(i).Cells(8).Value = dt.Rows(i).Item("product_size").ToString
                        ' "#,##0" drops decimals with rounding, so 1234.6 shows as "1,235".
                        .Rows(i).Cells(9).Value = CDbl(dt.Rows(i).Item("product_weight_unit")).ToString("#,##0")
                        ' Column 10 is set to an empty string on every row.
                        .Rows(i).Cells(10).Value = ""
                        .Rows(i).Cells(11).Value = CDbl(dt.Rows(i).Item("quantity_in")).ToString("#,##0")
                        ' Columns 2 through 9 are shaded; columns 1, 10 and 11 keep the default
                        ' background.
                        .Rows(i).Cells(2).Style.BackColor = Color.WhiteSmoke
                        .Rows(i).Cells(3).Style.BackColor = Color.WhiteSmoke
                        .Rows(i).Cells(4).Style.BackColor = Color.WhiteSmoke
                        .Rows(i).Cells(5).Style.BackColor = Color.WhiteSmoke
                        .Rows(i).Cells(6).Style.BackColor = Color.WhiteSmoke
                        .Rows(i).Cells(7).Style.BackColor = Color.WhiteSmoke
                        .Rows(i).Cells(8).Style.BackColor = Color.WhiteSmoke
                        .Rows(i).Cells(9).Style.BackColor = Color.WhiteSmoke
                    Next
                End If
            End With
            ' Totals are computed only after all rows are in place, so they reflect the new bill.
            .Sum_total_DataGridView()
        End With
        ' The dialog closes once the transfer is done, so each pick is a single choice.
        Me.Close()
    End Sub

End Class
