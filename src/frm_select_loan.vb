''' <summary>
''' Lists open loan contracts so the user can pick one to work with in the payment list. Load sets
''' the date range and the loan-type filter and fills the grid. Typing in the search box (after a
''' one-second delay), the search button and a user change of loan type all rebuild the grid through
''' Get_Data_To_GridView1. Each grid row keeps its contract id and contract number in its Tag.
''' Clicking a cell in the column headed "เลือก" passes that id to
''' frm_Loan_paid_list.OpenLoanPayment and closes this form, with the contract_id field holding the
''' id of the last clicked row between these steps.
''' </summary>
Public Class frm_select_loan
    Dim contract_id As String
    Private Sub frm_select_loan_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' Set default date values and populate the combo box
        DateTimePicker1.Value = GetFirstDayOfMonth(Today.AddYears(-1))
        DateTimePicker2.Value = GetLastDayOfMonth(Today)

        ' The loan-type list is filled from the Sql assigned here, so the assignment must come
        ' before the call. "ทั้งหมด" is added afterwards, so it sits last in the list and is the
        ' starting choice, which leaves the query unfiltered by type.
        Sql = "select Distinct loan_type_name from tbl_loan_type Order by loan_type_name ASC"
        cmd_excuteComboBoxAndListBox(Combo_loan_type_name)
        Combo_loan_type_name.Items.Add("ทั้งหมด")
        Combo_loan_type_name.Text = "ทั้งหมด"
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            ' Column 0 holds the running row number, so it gets a narrow width while the other
            ' columns fill the grid.
            .Columns(0).Width = 50
        End With

        ' The box is empty when the form opens, so the grid is filled once with the default
        ' filters.
        If Txt_Search.Text = "" Then
            Get_Data_To_GridView1()
        End If

    End Sub
    Private Sub Text_Search_KeyUp(sender As Object, e As KeyEventArgs) Handles Txt_Search.KeyUp
        ' เรียกใช้ฟังก์ชัน Get_Data_To_GridView1 โดยหน่วงเวลา 1 วินาที (1000 มิลลิวินาที)
        StartDelayedAction(Me.Name, 1000, Sub()
                                              Get_Data_To_GridView1()
                                          End Sub)
    End Sub
    Private Sub Btn_Search_Click_1(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub
    Private Sub Combo_loan_type_name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_loan_type_name.SelectedIndexChanged
        ' Refresh only when the user changes the combo; the Text set during Load happens while the
        ' combo is unfocused, so it does not run a second query.
        If Combo_loan_type_name.Focused Then
            Get_Data_To_GridView1()
        End If
    End Sub
    Friend Sub Get_Data_To_GridView1()
        Cursor.Current = Cursors.WaitCursor
        Try
            ' Single quotes are doubled because the keyword is placed inside SQL string literals.
            ' An empty box gives '%%', which matches every non-null contract number or creditor
            ' name.
            Dim KeywordCleaned As String = Replace(CleanTextinput(Txt_Search.Text), "'", "''")
            Dim searchDate As String = "contract_date BETWEEN '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "'"
            ' Only contracts with status OPEN are listed, and the keyword may match anywhere in
            ' either the contract number or the creditor name.
            Dim whereBlock1 As String = "AND (contract_no Like '%" & KeywordCleaned & "%' OR 
            creditor_name Like '%" & KeywordCleaned & "%') AND status ='OPEN'"
            Dim searchLoanType As String = ""
            ' ตรวจสอบและเพิ่มเงื่อนไขประเภทการกู้
            If Not String.IsNullOrEmpty(Combo_loan_type_name.Text) AndAlso Combo_loan_type_name.Text <> "ทั้งหมด" Then
                searchLoanType = "AND loan_type_name = '" & Combo_loan_type_name.Text.Replace("'", "''") & "'"
            End If

            ' Payments are summed per contract in the CTE before the join, so a contract with
            ' several payments still yields one row. A contract with no payments gets 0 through
            ' COALESCE. For example, a total of 120,000 with payments of 30,000 and 20,000 shows
            ' 50,000 paid and a balance of 70,000.
            Sql = $"
            WITH cte_payment_amount AS (
                SELECT 
                    contract_id,
                    SUM(COALESCE(payment_amount, 0)) AS payment_amount
                FROM dbo.tbl_loan_payment
                GROUP BY contract_id
            )

            SELECT  
                lc.contract_id,
                lc.contract_no,
                lc.contract_date,
                FORMAT(lc.contract_date, 'dd MMM yy', 'TH') AS contract_dateTH,
                lc.loan_type_id,
                lc.creditor_id,
                lc.interest_rate,
                lc.Interest_type,
                lc.year_count,
                lc.referen_no,
                lc.remark,
                lc.status,

                -- Loan Type
                lt.loan_type_code,
                lt.loan_type_name,

                -- Creditor
                ld.creditor_code,
                ld.creditor_name,

                -- Financial Summary
                COALESCE(lc.loan_amount, 0)         AS loan_amount,
                COALESCE(lc.interest_amount, 0)     AS interest_amount,
                COALESCE(lc.total_amount, 0)        AS total_amount,
                COALESCE(pa.payment_amount, 0)      AS payment_amount,
                COALESCE(lc.total_amount, 0)
                    - COALESCE(pa.payment_amount, 0) AS balance

            FROM dbo.tbl_loan_contract lc
            LEFT JOIN dbo.tbl_loan_type lt ON lc.loan_type_id = lt.loan_type_id
            LEFT JOIN dbo.tbl_loan_creditor ld ON lc.creditor_id = ld.creditor_id
            LEFT JOIN cte_payment_amount pa ON lc.contract_id = pa.contract_id
            WHERE {searchDate} {whereBlock1} {searchLoanType} 
            ORDER BY lc.contract_no;"
            ' The call takes no query argument and runs the Sql set above, so no other query may
            ' be assigned between the two.
            Dim dt_data As DataTable = cmd_excuteTeDataTable()
            With DataGridView1
                ' Old rows are removed so each search replaces the list rather than appending to
                ' it.
                .Rows.Clear()
                For row As Integer = 0 To dt_data.Rows.Count - 1
                    .Rows.Add()
                    .Rows(row).Height = 28

                    ' กำหนดค่า Tag ด้วย Tuple ที่มี 2 ค่า
                    .Rows(row).Tag = Tuple.Create(
                    dt_data.Rows(row)("contract_id").ToString(),
                    dt_data.Rows(row)("contract_no").ToString()
                )

                    ' ใส่ค่าลงใน Column ต่าง ๆ ใน DataGridView1
                    .Rows(row).Cells(0).Value = row + 1
                    .Rows(row).Cells(1).Value = dt_data.Rows(row)("loan_type_name").ToString()      ' ประเภทการกู้
                    .Rows(row).Cells(2).Value = dt_data.Rows(row)("contract_no").ToString()         ' เลขที่สัญญา
                    .Rows(row).Cells(3).Value = dt_data.Rows(row)("contract_dateTH").ToString()     ' วันที่
                    .Rows(row).Cells(4).Value = dt_data.Rows(row)("creditor_name").ToString()       ' ชื่อเจ้าหนี้
                    ' The amounts are COALESCEd to 0 in the query, so CDbl never receives DBNull
                    ' here; each is shown with thousands separators and two decimals.
                    .Rows(row).Cells(5).Value = CDbl(dt_data.Rows(row)("loan_amount")).ToString("#,##0.00") ' ยอดเงินกู้
                    .Rows(row).Cells(6).Value = CDbl(dt_data.Rows(row)("Interest_Amount")).ToString("#,##0.00") ' รวมดอกเบี้ย
                    .Rows(row).Cells(7).Value = CDbl(dt_data.Rows(row)("total_amount")).ToString("#,##0.00") ' เงินกู้+ดอกเบี้ย
                    .Rows(row).Cells(8).Value = CDbl(dt_data.Rows(row)("payment_amount")).ToString("#,##0.00") ' ยอดชำระแล้ว
                    .Rows(row).Cells(9).Value = CDbl(dt_data.Rows(row)("balance")).ToString("#,##0.00") ' ยอดคงค้าง

                    ' การตั้งค่าสีของข้อความในเซลล์บางคอลัมน์
                    .Rows(row).Cells(2).Style.ForeColor = Color.Blue
                    .Rows(row).Cells(7).Style.ForeColor = Color.Red
                    .Rows(row).Cells(8).Style.ForeColor = Color.Green
                    .Rows(row).Cells(9).Style.ForeColor = Color.Blue

                Next
            End With

        Catch ex As Exception
            msg_confirm("เรียกข้อมูลผิดพลาด !" & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            ' Clicks on header cells have an index of -1 and are ignored.
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim selectedRow As DataGridViewRow = .Rows(e.RowIndex)
                If selectedRow.Tag IsNot Nothing Then
                    Dim selectedRowData = CType(selectedRow.Tag, Tuple(Of String, String)) ' รับข้อมูลเป็น Tuple
                    ' เก็บค่า contract_id ในตัวแปร
                    contract_id = selectedRowData.Item1

                    If .Columns(e.ColumnIndex).HeaderText = "เลือก" Then
                        ' Stops here if the row's contract_id came back empty from the query.
                        If contract_id = "" Then
                            msg_confirm("ไม่พบรหัส id กรุณาติดต่อผู้ดูแลระบบ !", "แจ้งเตือน")
                            Exit Sub
                        End If
                        Cursor.Current = Cursors.WaitCursor
                        ' ส่งค่า contract_id ไปยังฟอร์มหลัก
                        frm_Loan_paid_list.OpenLoanPayment(contract_id)
                        Me.Close()
                    End If
                Else
                    contract_id = Nothing ' ไม่มีข้อมูล
                End If
            End If
        End With
    End Sub

End Class
