' Lets the user pick a received stock-processing bill within a date range and passes its number to
' frm_product_processing. Load sets the date pickers to the current month and styles the grid.
' Get_Data_To_GridView1 refills the grid on every activation and on each Search click. A click on
' the "เลือก" column, or a double-click on any cell, stores that row's bill number in bill_number,
' and bill_nuber_select copies it to the other form and closes this one.
Imports DevExpress.XtraEditors

Public Class frm_select_bill_slit_RefereceNO_order
    ''' <summary>
    ''' True only while Activated is reloading the grid, so an activation that happens during that
    ''' reload returns at once.
    ''' </summary>
    Private activating As Boolean = False


    ''' <summary>
    ''' Filled from column 2 of the clicked row by either click handler and read by
    ''' bill_nuber_select.
    ''' </summary>
    Private bill_number As String
    Private Sub frm_select_bill_slit_RefereceNO_order_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        '-เลือกวันที่เป็นวันที่แรกของเดือน กับวันสุดท้ายของเดือน
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today())
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today())


        '----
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


    Private Sub frm_select_bill_slit_RefereceNO_order_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Closing a message box shown during this reload re-activates the form; that activation
        ' does not reload again.
        If activating Then Exit Sub
        activating = True
        Get_Data_To_GridView1()
        activating = False
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()

    End Sub
    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor

            Dim date_start As String = M_gn.GetdateStart(DateTimePicker1.Value)
            Dim date_end As String = M_gn.GetdateStart(DateTimePicker2.Value.AddDays(1))
            ' The range filter sits on the outer query, so it applies after the join. The end bound is
            ' the start of the day after the last chosen day.
            Dim txt_where As String = "processed_date >= '" & date_start & "' AND processed_date < '" & date_end & "'"

            With DataGridView1
                ' The CTE reduces received rows to one per processed_date and bill_number pair.
                ' The left join keeps bills that no product order references, leaving
                ' bill_product_order null, and repeats a bill once for each order whose
                ' bill_refereceNo matches it.
                M_cd.Sql = String.Format("WITH MSTP AS (
                    SELECT processed_date, bill_number
                    FROM tbl_material_stock_processed
                    WHERE status = 'received'
                    GROUP BY processed_date, bill_number
                )
                select MSTP.*, (POR.bill_number) as bill_product_order from MSTP 
                LEFT JOIN tbl_product_order POR ON MSTP.bill_number=POR.bill_refereceNo
                WHERE {0} ORDER BY processed_date DESC", txt_where)


                '--เพื่อความเร็ว เคลียข้อมูลใน gridview ก่อนเพิ่มเข้าไปใหม่ ทำให้การทำงานเร็วขึ้น
                Dim dt_stock As DataTable = M_cd.cmd_excuteTeDataTable
                ' Clearing first keeps grid row i aligned with dt_stock row i in the loop below.
                .Rows.Clear()

                If dt_stock.Rows.Count > 0 Then
                    For i As Integer = 0 To dt_stock.Rows.Count - 1

                        .Rows.Add()
                        .Rows(i).Height = 28
                        .Rows(i).Cells(0).Value = i + 1
                        ' Under an English culture, 5 March 2024 shows as "05 Mar 24".
                        .Rows(i).Cells(1).Value = Format(dt_stock.Rows(i)("processed_date"), "dd MMM yy").ToString
                        .Rows(i).Cells(2).Value = dt_stock.Rows(i)("bill_number").ToString
                        ' DBNull.ToString gives an empty string, so a bill with no product order
                        ' shows a blank cell here.
                        .Rows(i).Cells(3).Value = dt_stock.Rows(i)("bill_product_order").ToString
                        '---
                        .Rows(i).Cells(2).Style.ForeColor = Color.Blue

                    Next

                End If
            End With
        Catch ex As Exception

            ' Rows added before the failure stay in the grid.
            M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")

        End Try

        ' This sits outside the Try, so the cursor is reset after a successful load and after a
        ' caught error.
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Null and zero both return "0.00", while any other value is rounded to whole units with
    ''' thousands separators, so 1234.4 gives "1,234".
    ''' </summary>
    Private Function FormatQuantity(value As Object) As String
        If IsDBNull(value) OrElse Convert.ToDouble(value) = 0 Then
            Return "0.00"
        Else
            Return CDbl(value).ToString("#,##0")
        End If
    End Function
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView1
                Dim row_count As Integer = .Rows.Count
                bill_number = "" ' เริ่มต้น bill_number เป็นค่าว่าง

                ' Handle "เลือก" button click
                bill_number = .Rows(e.RowIndex).Cells(2).Value
                ' Column 2 is read whatever cell was clicked, but a selection happens only when
                ' the clicked column's header text is "เลือก".
                If .Columns(e.ColumnIndex).HeaderText = "เลือก" Then
                    If Not String.IsNullOrEmpty(bill_number) Then
                        bill_nuber_select()
                    End If
                End If
            End With
        End If
    End Sub

    Private Sub DataGridView1_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDoubleClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then

            With DataGridView1
                ' ดึง bill_number จาก cell
                bill_number = .Rows(e.RowIndex).Cells(2).Value.ToString

                ' ตรวจสอบ bill_number ว่าไม่เป็น null หรือ empty string
                If Not String.IsNullOrEmpty(bill_number) Then
                    ' Unlike a single click, a double-click on any column selects the row.
                    bill_nuber_select()
                End If
            End With

        End If
    End Sub

    Private Sub bill_nuber_select()
        ' Goes through the default instance of frm_product_processing, so that instance must be
        ' the form waiting for this reference number.
        frm_product_processing.txt_RefereceNO_slit_number.Text = bill_number
        Me.Close()

    End Sub


End Class
