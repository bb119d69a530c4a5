' Lists the bank books the logged-in user may see, with each book's income, expense and balance
' totals, a grand-total row and an optional column chart, and opens the add, edit, transfer,
' rename and delete actions for one book. Get_Data_To_GridView1 runs one SQL query, fills
' DataGridView1 row by row, appends a totals row and then calls Chart1_Shows, which reads its
' numbers back from the grid cells rather than from the query. Clicking a "..." cell stores that
' row's ID, name and totals in form fields, and the context menu and its actions read those
' fields. The loadFailed flag stops the Activated handler from reloading after a load that threw.
Imports System.ComponentModel
Public Class frm_Book_Bank_Lis
    ''' <summary>
    ''' Book_ID, Book_name, Total_income and Total_Expense are filled by
    ''' DataGridView1_CellContentClick from the clicked row and read later by the context menu
    ''' handlers, so they always describe the most recently clicked book.
    ''' </summary>
    Dim Book_ID, Book_name, Total_income, Total_Expense As String
    Dim loadFailed As Boolean
    Private Sub frm_Book_Bank_Lis_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Grid styling is set once here; the visibility of the optional columns is reset on every
        ' load in Get_Data_To_GridView1.
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            ' Column 1 receives the running row number; columns 2 and 5 to 8 (type, bank name,
            ' location, remark, status) start hidden and are shown only when CheckEdit4_Excolum is
            ' ticked.
            .Columns(0).Width = 50
            .Columns(1).Width = 50
            .Columns(2).Visible = False
            .Columns(5).Visible = False
            .Columns(6).Visible = False
            .Columns(7).Visible = False
            .Columns(8).Visible = False
        End With
        'ComboBox ประเภท
        Sql = "SELECT Distinct Book_Type from TB_Book_Bank Tb
                INNER JOIN TB_Book_Bank_Permiss Tbp ON Tb.Book_ID=Tbp.Book_ID
                WHERE Tbp.User_Permiss='" & Replace(Login_username, "'", "''") & "'
                Order by Book_Type ASC"
        ' The query selects only the book types the current user has a permission row for, with
        ' quotes in the user name doubled so the literal stays intact; the extra "ทั้งหมด" entry
        ' is added after them and means no type filter.
        cmd_excuteComboBoxAndListBox(Combo_Type_Book)
        Combo_Type_Book.Items.Add("ทั้งหมด")
        Combo_Type_Book.Text = "ทั้งหมด"
        'สร้าง DataGridView1 
        Get_Data_To_GridView1()
    End Sub
    ''' <summary>
    ''' Activated fires when the form is first shown and again whenever it regains focus, for
    ''' example after one of the modal dialogs opened from this form closes, so the grid picks up
    ''' changes made there.
    ''' </summary>
    Private Sub frm_Book_Bank_Lis_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' After a load that failed, activation does not load again until a load succeeds.
        If loadFailed Then Exit Sub
        'สร้าง DataGridView1 
        Get_Data_To_GridView1()
    End Sub
    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open.Click
        ' frm_Book_Bank_ad is the form's default instance and is reused for both adding and
        ' editing, so its status items are cleared before being added again; otherwise every
        ' opening would append another pair of entries.
        With frm_Book_Bank_ad
            .Combo_Book_Status.Items.Clear() 'เพื่อล้างข้อมูล
            .Combo_Book_Status.Items.Add("เปิดใช้")
            .Combo_Book_Status.Items.Add("หยุดใช้")
            .Combo_Book_Status.Text = "เปิดใช้"
            ' Clear_TextBox runs before ShowDialog so values left from an earlier edit do not
            ' appear in a new entry.
            .Clear_TextBox() 'ล้างค่า
            .ShowDialog()
        End With

    End Sub

    Private Sub Combo_Type_Book_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Type_Book.SelectedIndexChanged
        ' The Focused check limits reloads to changes the user makes; setting Combo_Type_Book.Text
        ' from code, as in the Load handler and Btn_Reset_Click, does not reload here.
        If Combo_Type_Book.Focused = True Then
            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        ' Btn_Reset_Click reloads explicitly because setting Text from code while the combo lacks
        ' focus is skipped by the SelectedIndexChanged handler.
        Combo_Type_Book.Text = "ทั้งหมด"
        Get_Data_To_GridView1()
    End Sub
#Region "DataGridView"
    ''' <summary>
    ''' The whole grid is rebuilt, not just re-hidden, because the column holding the "ยอดรวม" label
    ''' in the totals row depends on this checkbox.
    ''' </summary>
    Private Sub CheckEdit4_Excolum_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit4_Excolum.CheckedChanged
        Get_Data_To_GridView1()
    End Sub
    ''' <summary>
    ''' Friend so other forms can refresh this list; the method reads Combo_Type_Book and
    ''' CheckEdit4_Excolum, rebuilds every row and then redraws the chart.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        Cursor.Current = Cursors.WaitCursor
        loadFailed = True ' Set until the load ends without an error, so an activation from an error message does not load again.
        ' Both filters are built as SQL text with single quotes doubled; an empty combo or the
        ' "ทั้งหมด" entry leaves Sql_Filter_Book_type empty so every permitted type is listed.
        Dim Sql_Filter_Permiss = "Tbp.User_Permiss='" & Replace(Login_username, "'", "''") & "'"
        Dim Sql_Filter_Book_type = ""
        If Not String.IsNullOrEmpty(Combo_Type_Book.Text) AndAlso Combo_Type_Book.Text <> "ทั้งหมด" Then
            Sql_Filter_Book_type = "AND Book.Book_Type = '" & Combo_Type_Book.Text.Replace("'", "''") & "'"
        End If
        ' Each CTE sums one money source per book, and LEFT JOINs keep books with no activity,
        ' COALESCE turning their missing sums into 0. Transfers, receipts, loans, salary and loan
        ' payments are matched on Book_ID, while credit payments, cash expenses and cash purchase
        ' orders are matched on bookid. The INNER JOIN to TB_Book_Bank_Permiss with the WHERE
        ' filter keeps only books permitted to the current user. Cash expense adds miscellaneous
        ' cash to cash purchase orders. Example: transfers in 1,000, receipts 500 and no loan give
        ' income 1,500; credit 300 plus cash 200 give expense 500; the balance is 1,000. Every
        ' amount comes back as a two-decimal string from FORMAT with 'N2'.
        Sql = $"
        WITH 
    -- ======================
    -- รายรับจากการโอนเข้าบัญชี
    -- ======================
    Book_Transaction_Income AS (
        SELECT 
            Trans_book_id,
            Trans_Type,
            SUM(Income) AS Trans_Income
        FROM TB_Book_Bank_Transaction 
        WHERE Trans_Type = 'การโอน'
        GROUP BY Trans_book_id, Trans_Type
    ),

    -- ======================
    -- รายรับจากการออกใบเสร็จรับเงิน
    -- ======================
    Taxinvoice_Receipt AS (
        SELECT 
            Bil_Book_ID, 
            SUM(Bil_Tax_PriceSNext_Vat) AS Total_Receipt 
        FROM tbl_receipt 
        GROUP BY Bil_Book_ID
    ),

    -- ======================
    -- รายรับจากสัญญาเงินกู้
    -- ======================
    Loan_Amount AS (
        SELECT 
            book_id,
            SUM(total_amount) AS Loan_Amount 
        FROM tbl_loan_contract 
        GROUP BY book_id
    ),

    -- ======================
    -- รายจ่ายจากการโอนออก
    -- ======================
    Book_Transaction_Expense AS (
        SELECT 
            Trans_book_id,
            Trans_Type,
            SUM(Expense) AS Trans_Expense
        FROM TB_Book_Bank_Transaction 
        WHERE Trans_Type = 'การโอน'
        GROUP BY Trans_book_id, Trans_Type
    ),

    -- ======================
    -- รายจ่ายจากใบสั่งซื้อวัสดุ (จ่ายเงินสด)
    -- ======================
    Expense_Book_Cash_order AS (
        SELECT 
            mybook_id, 
            SUM(total_amount) AS total_cashOrder 
        FROM tbl_PO_Header Where type_payment='เงินสด'
        GROUP BY mybook_id
    ),

    -- ======================
    -- รายจ่ายจากใบชำระวัสดุ (เครดิต)
    -- ======================
    Expense_Book_Credit AS (
        SELECT 
            mybook_id, 
            SUM(total_amount) AS total_amount_credit 
        FROM tbl_payment_header 
        GROUP BY mybook_id
    ),

    -- ======================
    -- รายจ่ายซื้อของเบ็ดเตล็ด (จ่ายเงินสด)
    -- ======================
    Expense_Book_Cash AS (
        SELECT 
            mybook_id, 
            SUM(total_amount) AS Total_ExCash 
        FROM tbl_cash_expense_header 
        GROUP BY mybook_id
    ),

    -- ======================
    -- รายจ่ายเงินเดือนพนักงาน
    -- ======================
    Expense_Salary AS (
        SELECT 
            T1.Book_ID, 
            SUM(T2.M_balance) AS Total_Salary 
        FROM TB_Emproyee_salary_bil AS T1 
        INNER JOIN TB_Emproyee_salary_sub AS T2 
            ON T1.bil_id = T2.bil_id 
        GROUP BY T1.Book_ID
    ),

    -- ======================
    -- รายจ่ายชำระคืนเงินกู้
    -- ======================
    Loan_Payment AS (
        SELECT 
            book_id,
            SUM(payment_amount) AS Payment_Amount 
        FROM tbl_loan_payment
        GROUP BY book_id
    ),

    -- ======================
    -- ตารางหนังสือบัญชีหลัก
    -- ======================
    Total_Book_CTE AS (
        SELECT 
            bookid,
            Book_ID, 
            Book_Name, 
            Book_Bank_Name, 
            Book_Type, 
            Book_Loca, 
            Book_Status, 
            Book_Remark 
        FROM TB_Book_Bank
    )

    -- ======================
    -- ดึงผลลัพธ์รวม
    -- ======================
    SELECT 
        Book.*,
        Tbp.User_Permiss,

        -- 💰 รายรับ
        FORMAT(COALESCE(TransIncome.Trans_Income, 0), 'N2') AS Income_Trans,             -- รายรับจากโอน
        FORMAT(COALESCE(TReceipt.Total_Receipt, 0), 'N2') AS Income_Receipt,             -- รายรับจากใบเสร็จ
        FORMAT(COALESCE(Loan_Amount.Loan_Amount, 0), 'N2') AS Income_Loan_Amount,        -- รายรับจากเงินกู้

        -- ✅ รวมรายรับทั้งหมด
        FORMAT(
            COALESCE(TransIncome.Trans_Income, 0) +
            COALESCE(TReceipt.Total_Receipt, 0) +
            COALESCE(Loan_Amount.Loan_Amount, 0),
            'N2'
        ) AS Total_Income,

        -- 💸 รายจ่าย
        FORMAT(COALESCE(TransExpense.Trans_Expense, 0), 'N2') AS Expense_Trans,          -- รายจ่ายจากโอน
        FORMAT(COALESCE(ExCredit.total_amount_credit, 0), 'N2') AS Expense_Credit,       -- รายจ่ายเครดิต

        -- จ่ายเงินสด (เบ็ดเตล็ด + จากใบสั่งซื้อวัสดุ)
        FORMAT(
            COALESCE(ExCash.Total_ExCash, 0) + 
            COALESCE(CashOrder.total_cashOrder, 0),
            'N2'
        ) AS Expense_Cash,

        FORMAT(COALESCE(ExSalary.Total_Salary, 0), 'N2') AS Expense_Salary,              -- รายจ่ายเงินเดือน
        FORMAT(COALESCE(Loan_Payment.Payment_Amount, 0), 'N2') AS Expense_Payment_Amount,-- รายจ่ายชำระหนี้กู้

        -- ✅ รวมรายจ่ายทั้งหมด
        FORMAT(
            COALESCE(ExCredit.total_amount_credit, 0) +
            COALESCE(ExCash.Total_ExCash, 0) +
            COALESCE(CashOrder.total_cashOrder, 0) +
            COALESCE(ExSalary.Total_Salary, 0) +
            COALESCE(TransExpense.Trans_Expense, 0) +
            COALESCE(Loan_Payment.Payment_Amount, 0),
            'N2'
        ) AS Total_Paid,

        -- 🧮 คำนวณยอดคงเหลือ
        FORMAT(
            (
                COALESCE(TransIncome.Trans_Income, 0) +
                COALESCE(TReceipt.Total_Receipt, 0) +
                COALESCE(Loan_Amount.Loan_Amount, 0)
            ) -
            (
                COALESCE(ExCredit.total_amount_credit, 0) +
                COALESCE(ExCash.Total_ExCash, 0) +
                COALESCE(CashOrder.total_cashOrder, 0) +
                COALESCE(ExSalary.Total_Salary, 0) +
                COALESCE(TransExpense.Trans_Expense, 0) +
                COALESCE(Loan_Payment.Payment_Amount, 0)
            ),
            'N2'
        ) AS Total_Balance

    FROM 
        Total_Book_CTE AS Book
    LEFT JOIN Book_Transaction_Income AS TransIncome 
        ON Book.Book_ID = TransIncome.Trans_book_id
    LEFT JOIN Taxinvoice_Receipt AS TReceipt 
        ON Book.Book_ID = TReceipt.Bil_Book_ID
    LEFT JOIN Loan_Amount 
        ON Book.Book_ID = Loan_Amount.Book_ID
    LEFT JOIN Book_Transaction_Expense AS TransExpense 
        ON Book.Book_ID = TransExpense.Trans_book_id
    LEFT JOIN Expense_Book_Credit AS ExCredit 
        ON Book.bookid = ExCredit.mybook_id
    LEFT JOIN Expense_Book_Cash AS ExCash 
        ON Book.bookid = ExCash.mybook_id
    LEFT JOIN Expense_Book_Cash_order AS CashOrder 
        ON Book.bookid = CashOrder.mybook_id
    LEFT JOIN Expense_Salary AS ExSalary 
        ON Book.Book_ID = ExSalary.Book_ID
    LEFT JOIN Loan_Payment 
        ON Book.Book_ID = Loan_Payment.Book_ID
    INNER JOIN TB_Book_Bank_Permiss AS Tbp 
        ON Book.Book_ID = Tbp.Book_ID
			WHERE {Sql_Filter_Permiss} {Sql_Filter_Book_type}"
        ' The query text is placed in Sql before this call, which takes no arguments.
        Dim dt = cmd_excuteTeDataTable()
        ' Count_Book is the last row index: three result rows give 2 and the loop fills rows 0 to
        ' 2, while an empty result gives -1, so the loop adds no rows and only the totals row is
        ' added.
        Dim Count_Book = dt.Rows.Count - 1
        With DataGridView1
            '  ถ้าติ๊ก "ขยายคอลัมน์"
            If CheckEdit4_Excolum.Checked = True Then
                .Columns(2).Visible = True
                .Columns(5).Visible = True
                .Columns(6).Visible = True
                .Columns(7).Visible = True
                .Columns(8).Visible = True
            Else
                .Columns(2).Visible = False
                .Columns(5).Visible = False
                .Columns(6).Visible = False
                .Columns(7).Visible = False
                .Columns(8).Visible = False
            End If
            ' Clearing first is needed because row indexes in the loop are assumed to match
            ' DataTable indexes starting at 0.
            .Rows.Clear()
            For cl = 0 To Count_Book
                .Rows.Add()
                .Rows(cl).Height = 30
                ' Column 1 shows a 1-based sequence number, not a database key.
                .Rows(cl).Cells(1).Value = cl + 1
                .Rows(cl).Cells(2).Value = dt.Rows(cl)("Book_Type").ToString
                .Rows(cl).Cells(3).Value = dt.Rows(cl)("Book_ID").ToString
                .Rows(cl).Cells(4).Value = dt.Rows(cl)("Book_Name").ToString
                .Rows(cl).Cells(5).Value = dt.Rows(cl)("Book_Bank_Name").ToString
                .Rows(cl).Cells(6).Value = dt.Rows(cl)("Book_Loca").ToString
                .Rows(cl).Cells(7).Value = dt.Rows(cl)("Book_Remark").ToString
                .Rows(cl).Cells(8).Value = dt.Rows(cl)("Book_Status").ToString
                ' Grid order differs from the query's column order: column 10 is loan income and
                ' column 11 is receipt income, and columns 9 to 12 are the income group ending
                ' with the total in 12.
                .Rows(cl).Cells(9).Value = FormatLargeNumber(dt.Rows(cl)("Income_Trans"))
                .Rows(cl).Cells(10).Value = FormatLargeNumber(dt.Rows(cl)("Income_Loan_Amount"))
                .Rows(cl).Cells(11).Value = FormatLargeNumber(dt.Rows(cl)("Income_Receipt"))
                .Rows(cl).Cells(12).Value = FormatLargeNumber(dt.Rows(cl)("Total_Income"))

                'สีเขียวอ่อน
                For Cl1 = 9 To 12
                    ' Income cells 9 to 11 get a light green background, and total income in 12
                    ' gets a stronger green and bold text.
                    .Rows(cl).Cells(Cl1).Style.BackColor = Color.FromArgb(236, 249, 236) ' สีเขียวอ่อน
                    .Rows(cl).Cells(Cl1).Style.ForeColor = Color.DarkGreen ' หรือสีเข้มกว่าสีพื้น 
                    If Cl1 = 12 Then
                        .Rows(cl).Cells(Cl1).Style.BackColor = Color.FromArgb(177, 231, 177) ' สีเขียวอ่อน
                        .Rows(cl).Cells(Cl1).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                    End If
                Next

                '= = = = = = = = = =
                .Rows(cl).Cells(13).Value = FormatLargeNumber(dt.Rows(cl)("Expense_Trans"))
                ' Expense columns run 13 transfers, 14 loan repayments, 15 credit, 16 cash and 17
                ' salary, with the expense total in 18; Chart1_Shows and the click handler read
                ' columns 12, 18 and 19 by index, so this layout must stay in step with them.
                .Rows(cl).Cells(14).Value = FormatLargeNumber(dt.Rows(cl)("Expense_Payment_Amount"))
                .Rows(cl).Cells(15).Value = FormatLargeNumber(dt.Rows(cl)("Expense_Credit"))
                .Rows(cl).Cells(16).Value = FormatLargeNumber(dt.Rows(cl)("Expense_Cash"))
                .Rows(cl).Cells(17).Value = FormatLargeNumber(dt.Rows(cl)("Expense_Salary"))
                .Rows(cl).Cells(18).Value = FormatLargeNumber(dt.Rows(cl)("Total_Paid"))

                'สีชมพูอ่อน
                For Cl1 = 13 To 18
                    ' Expense cells get a light red background, and the total in 18 gets a
                    ' stronger red and bold text.
                    .Rows(cl).Cells(Cl1).Style.BackColor = Color.FromArgb(255, 230, 230) ' หรือสีชมพูอ่อน
                    .Rows(cl).Cells(Cl1).Style.ForeColor = Color.DarkRed ' หรือสีเข้มกว่าสีพื้น 
                    If Cl1 = 18 Then
                        .Rows(cl).Cells(Cl1).Style.BackColor = Color.FromArgb(255, 128, 128) ' หรือสีชมพูอ่อน
                        .Rows(cl).Cells(Cl1).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                    End If
                Next
                ' Column 19 holds the balance, income minus expense as computed in SQL rather than
                ' from the grid cells.
                .Rows(cl).Cells(19).Value = FormatLargeNumber(dt.Rows(cl)("Total_Balance"))
                .Rows(cl).Cells(19).Style.ForeColor = Color.Blue ' สีฟ้า'

                ' ตั้งค่าแถวให้หนาเป็น Bold
                .Rows(cl).Cells(19).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
            Next

            'รวมยอด
            Dim Sum_col9 As Double = Sum_Column_DataGridView_LargeNumber(DataGridView1, 9)
            ' The sums are taken before the totals row is added, so they cover only the book rows
            ' and do not count the totals row itself.
            Dim Sum_col10 As Double = Sum_Column_DataGridView_LargeNumber(DataGridView1, 10)
            Dim Sum_col11 As Double = Sum_Column_DataGridView_LargeNumber(DataGridView1, 11)
            Dim Sum_col12 As Double = Sum_Column_DataGridView_LargeNumber(DataGridView1, 12)
            Dim Sum_col13 As Double = Sum_Column_DataGridView_LargeNumber(DataGridView1, 13)
            Dim Sum_col14 As Double = Sum_Column_DataGridView_LargeNumber(DataGridView1, 14)
            Dim Sum_col15 As Double = Sum_Column_DataGridView_LargeNumber(DataGridView1, 15)
            Dim Sum_col16 As Double = Sum_Column_DataGridView_LargeNumber(DataGridView1, 16)
            Dim Sum_col17 As Double = Sum_Column_DataGridView_LargeNumber(DataGridView1, 17)
            Dim Sum_col18 As Double = Sum_Column_DataGridView_LargeNumber(DataGridView1, 18)
            Dim Sum_col19 As Double = Sum_Column_DataGridView_LargeNumber(DataGridView1, 19)
            'ใส่ผลรวม
            With DataGridView1
                ' Rows.Count read before Add is the index the new totals row receives; with three
                ' book rows it is 3.
                Dim cl = .Rows.Count
                .Rows.Add()
                .Rows(cl).Height = 25
                ' With the extra columns shown, the label goes in column 8, the last visible
                ' column before the amounts; otherwise columns 5 to 8 are hidden and the label
                ' goes in column 4, the book name column, so it still sits just left of the first
                ' amount.
                If CheckEdit4_Excolum.Checked = True Then

                    .Rows(cl).Cells(8).Value = "ยอดรวม"
                    .Rows(cl).Cells(8).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                Else
                    .Rows(cl).Cells(4).Value = "ยอดรวม"
                    .Rows(cl).Cells(4).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                End If
                ' The totals row leaves columns 2 and 3 empty, which lets Chart1_Shows and
                ' DataGridView1_CellContentClick tell it apart from book rows.
                .Rows(cl).Cells(9).Value = FormatLargeNumber(Sum_col9)
                .Rows(cl).Cells(10).Value = FormatLargeNumber(Sum_col10)
                .Rows(cl).Cells(11).Value = FormatLargeNumber(Sum_col11)
                .Rows(cl).Cells(12).Value = FormatLargeNumber(Sum_col12)
                .Rows(cl).Cells(13).Value = FormatLargeNumber(Sum_col13)
                .Rows(cl).Cells(14).Value = FormatLargeNumber(Sum_col14)
                .Rows(cl).Cells(15).Value = FormatLargeNumber(Sum_col15)
                .Rows(cl).Cells(16).Value = FormatLargeNumber(Sum_col16)
                .Rows(cl).Cells(17).Value = FormatLargeNumber(Sum_col17)
                .Rows(cl).Cells(18).Value = FormatLargeNumber(Sum_col18)
                .Rows(cl).Cells(19).Value = FormatLargeNumber(Sum_col19)
                .Rows(cl).Cells(19).Style.ForeColor = Color.Blue ' สีฟ้า'
                For Cl1 = 9 To 12
                    .Rows(cl).Cells(Cl1).Style.BackColor = Color.FromArgb(236, 249, 236) ' สีเขียวอ่อน
                    .Rows(cl).Cells(Cl1).Style.ForeColor = Color.DarkGreen ' หรือสีเข้มกว่าสีพื้น 
                    If Cl1 = 12 Then
                        .Rows(cl).Cells(12).Style.BackColor = Color.FromArgb(177, 231, 177) ' สีเขียวอ่อน
                    End If
                Next

                For Cl1 = 13 To 18
                    .Rows(cl).Cells(Cl1).Style.BackColor = Color.FromArgb(255, 230, 230) ' หรือสีชมพูอ่อน
                    .Rows(cl).Cells(Cl1).Style.ForeColor = Color.DarkRed ' หรือสีเข้มกว่าสีพื้น 
                    If Cl1 = 18 Then
                        .Rows(cl).Cells(18).Style.BackColor = Color.FromArgb(255, 128, 128) ' หรือสีชมพูอ่อน
                    End If
                Next
                ' Every cell of the totals row is made bold, including empty ones, so the row
                ' stands out whichever columns are visible.
                For Cl1 = 0 To .Columns.Count - 1

                    ' ตั้งค่าแถวให้หนาเป็น Bold
                    .Rows(cl).Cells(Cl1).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                Next
            End With
        End With

        'สร้างกราฟ
        Chart1_Shows()
        ' loadFailed is cleared only here, after the grid and chart are done; an exception
        ' anywhere above leaves it True.
        Cursor.Current = Cursors.Default
        loadFailed = False
    End Sub
    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        ' EditorContainsFocus keeps the chart from redrawing when Checked is changed from code;
        ' only a change the user makes redraws it.
        If CheckEdit1.EditorContainsFocus = True Then
            Chart1_Shows()
        End If
    End Sub
    Private Sub CheckEdit2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit2.CheckedChanged
        If CheckEdit2.EditorContainsFocus = True Then
            Chart1_Shows()
        End If
    End Sub
    Private Sub CheckEdit3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit3.CheckedChanged
        If CheckEdit3.EditorContainsFocus = True Then
            Chart1_Shows()
        End If
    End Sub

    ''' <summary>
    ''' Three series map to three checkboxes: Series1 shows total income (column 12), Series2 total
    ''' expense (column 18) and Series3 balance (column 19), one point per book labelled with the
    ''' book name.
    ''' </summary>
    Private Sub Chart1_Shows()
        Cursor.Current = Cursors.WaitCursor
        ' The chart is hidden when no series is selected, but the points are still cleared and
        ' rebuilt below.
        If CheckEdit1.Checked = False And CheckEdit2.Checked = False And CheckEdit3.Checked = False Then
            Chart1.Visible = False
        Else
            Chart1.Visible = True
        End If

        ' Any exception, such as a missing series name or a null cell in a book row, is caught and
        ' ignored, leaving the chart with the points added so far.
        Try
            Chart1.Series("Series1").Points.Clear()
            Chart1.Series("Series2").Points.Clear()
            Chart1.Series("Series3").Points.Clear()

            Chart1.Series("Series1").ChartType = DataVisualization.Charting.SeriesChartType.Column
            Chart1.Series("Series2").ChartType = DataVisualization.Charting.SeriesChartType.Column
            Chart1.Series("Series3").ChartType = DataVisualization.Charting.SeriesChartType.Column

            With DataGridView1
                For rowIndex As Integer = 0 To .Rows.Count - 1
                    ' ตรวจสอบรหัสบัญชี
                    If .Rows(rowIndex).Cells(2).Value IsNot Nothing AndAlso .Rows(rowIndex).Cells(2).Value.ToString <> "" Then
                        Dim Text_ShowGraphic As String = If(.Rows(rowIndex).Cells(4).Value IsNot Nothing, .Rows(rowIndex).Cells(4).Value.ToString(), "")
                        If CheckEdit1.Checked = True Then
                            ' ตรวจสอบรายรับ
                            Dim Income As Double = ReverseFormatLargeNumber(.Rows(rowIndex).Cells(12).Value.ToString)
                            Chart1.Series("Series1").Points.AddXY(Text_ShowGraphic, Income)
                        End If
                        If CheckEdit2.Checked = True Then
                            ' ตรวจสอบรายจ่าย
                            Dim Expense As Double = ReverseFormatLargeNumber(.Rows(rowIndex).Cells(18).Value.ToString)
                            Chart1.Series("Series2").Points.AddXY(Text_ShowGraphic, Expense)
                        End If
                        If CheckEdit3.Checked = True Then
                            Dim Balance As Double = ReverseFormatLargeNumber(.Rows(rowIndex).Cells(19).Value.ToString)
                            Chart1.Series("Series3").Points.AddXY(Text_ShowGraphic, Balance)
                        End If
                    End If
                Next
            End With
        Catch ex As Exception
            ' จัดการกับข้อผิดพลาด
        End Try
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Acts only on cells whose column header is "..." and captures that row's ID, name, total
    ''' income (12) and total expense (18) into the form fields before opening the context menu.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try
            With DataGridView1
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    Book_ID = .Rows(e.RowIndex).Cells(3).Value
                    Book_name = .Rows(e.RowIndex).Cells(4).Value
                    Total_income = ReverseFormatLargeNumber(.Rows(e.RowIndex).Cells(12).Value)
                    Total_Expense = ReverseFormatLargeNumber(.Rows(e.RowIndex).Cells(18).Value)
                    ' The totals row has no value in column 3, so no menu opens for it; the fields
                    ' above are still overwritten by then.
                    If .Rows(e.RowIndex).Cells(3).Value <> "" Then
                        ' คำนวณตำแหน่งของ ContextMenuStrip1 ใหม่
                        Dim point As Point = New Point(MousePosition.X, MousePosition.Y)
                        ContextMenuStrip1.Show(point)
                    End If
                End If
            End With
        Catch ex As Exception
            ' Any failure while reading the clicked row, such as a value that cannot be converted,
            ' shows the message and leaves the menu closed.
            msg_confirm("เลือกผิดพลาด !" & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try
    End Sub
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' All three items start disabled with the restricted-access labels, so without the chk_64
        ' permission the menu opens but none of its actions can run.
        btn_Trans.Text = "1. โอนยอดเงินระหว่างบัญญชี(จำกัดสิทธิ์)"
        Btn_Open_Edit.Text = "2. แก้ไขข้อมูล(จำกัดสิทธิ์)"
        Btn_Delete.Text = "3. ลบข้อมูล(จำกัดสิทธิ์)"
        btn_Trans.Enabled = False
        Btn_Open_Edit.Enabled = False
        Btn_Delete.Enabled = False
        If HasPermission("chk_64") Then
            btn_Trans.Text = "1. โอนยอดเงินระหว่างบัญญชี"
            Btn_Open_Edit.Text = "2. แก้ไขข้อมูล"
            btn_Trans.Enabled = True
            Btn_Open_Edit.Enabled = True
            'กรณีบัญชีมียอดเงินคงเหลือแล้ว
            If Total_income > 0 OrElse Total_Expense > 0 Then
                Btn_Delete.Enabled = False
                Btn_Delete.Text = "3. ลบข้อมูล(บัญชีมียอด รับ-จ่าย แล้ว)"
            Else
                Btn_Delete.Text = "3. ลบข้อมูล"
                Btn_Delete.Enabled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Reloads the book from TB_Book_Bank by the stored Book_ID instead of using grid cells,
    ''' because the edit form also needs the Activate1 to Activate9 flags, which the list query does
    ''' not return.
    ''' </summary>
    Private Sub Btn_Edit_Standat_Click(sender As Object, e As EventArgs) Handles Btn_Edit_Standat.Click
        Cursor.Current = Cursors.WaitCursor
        With frm_Book_Bank_ad
            'ดึงข้อมูลสมุดบัญชีขึ้นมาแสดง
            Sql = "select * from TB_Book_Bank Where Book_ID='" & Replace(Book_ID, "'", "''") & "'"
            Dim dt = cmd_excuteTeDataTable()
            ' dt.Rows(0) expects the book to still exist; if it was removed since the list was
            ' loaded, the row access throws.
            .Txt_Book_ID.Text = dt.Rows(0)("Book_ID").ToString()
            .Txt_Book_Name.Text = dt.Rows(0)("Book_Name").ToString()
            .Txt_Bank_Name.Text = dt.Rows(0)("Book_Bank_Name").ToString()
            .Txt_Loca.Text = dt.Rows(0)("Book_Loca").ToString()
            .Combo_Type_Book.Text = dt.Rows(0)("Book_Type").ToString()
            .Combo_Book_Status.Items.Clear() 'เพื่อล้างข้อมูล
            .Combo_Book_Status.Items.Add("เปิดใช้")
            .Combo_Book_Status.Items.Add("หยุดใช้")
            .Combo_Book_Status.Text = dt.Rows(0)("Book_Status").ToString()
            .Txt_Remark.Text = dt.Rows(0)("Book_Remark").ToString()
            ' Each Activate column is read as text and converted with CBool, so the stored values
            ' must be text CBool can convert.
            .CheckEdit1.Checked = CBool(dt.Rows(0)("Activate1").ToString())
            .CheckEdit2.Checked = CBool(dt.Rows(0)("Activate2").ToString())
            .CheckEdit3.Checked = CBool(dt.Rows(0)("Activate3").ToString())
            .CheckEdit4.Checked = CBool(dt.Rows(0)("Activate4").ToString())
            .CheckEdit5.Checked = CBool(dt.Rows(0)("Activate5").ToString())
            .CheckEdit6.Checked = CBool(dt.Rows(0)("Activate6").ToString())
            .CheckEdit7.Checked = CBool(dt.Rows(0)("Activate7").ToString())
            .CheckEdit8.Checked = CBool(dt.Rows(0)("Activate8").ToString())
            .CheckEdit9.Checked = CBool(dt.Rows(0)("Activate9").ToString())
            ' The same dialog is switched into edit mode through its save button text and colour,
            ' and the ID box is disabled so the key cannot be changed here; renaming goes through
            ' Btn_Edit_Book_ID_Click.
            .btn_Save.Text = "แก้ไขข้อมูล"
            .btn_Save.ForeColor = Color.Red 'สี 
            .Txt_Book_ID.Enabled = False
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Prefills the transfer form with the selected book as the source and its current balance from
    ''' GetTotal_Money_Balanse, and clears the destination, amount and memo left from any earlier
    ''' transfer.
    ''' </summary>
    Private Sub Btn_Trans_monney_Click(sender As Object, e As EventArgs) Handles Btn_Trans_monney.Click
        'หน้าสำหรับการโอนยอดเงิน
        With frm_Book_Bank_Trans_money
            .Txt_Book_ID_1.Text = Book_ID
            .Txt_Book_Name_1.Text = Book_name
            .Txt_Money_Balance.Text = GetTotal_Money_Balanse(Book_ID.ToString)
            .DateTimePicker1.Value = Today
            .Txt_Book_ID_2.Text = ""
            .Txt_Book_Name_2.Text = ""
            .Txt_Money_Trans.Text = "0.00"
            .Txt_Memmo.Text = ""
            .btn_confrim.Text = "ยืนยันการโอน"
            .btn_confrim.ForeColor = Color.Blue 'สี 
            .ShowDialog()
        End With
    End Sub
    Private Sub Btn_Trans_monney_detail_Click(sender As Object, e As EventArgs) Handles Btn_Trans_monney_detail.Click
        With frm_Book_Bank_Trans_detail
            ' This query lists every book type without the user permission filter used in the Load
            ' handler, then adds "ทั้งหมด" as the default choice.
            Sql = "select Distinct Book_Type from TB_Book_Bank Order by Book_Type ASC"
            cmd_excuteComboBoxAndListBox(.Combo_Type_Book)
            .Combo_Type_Book.Items.Add("ทั้งหมด")
            .Combo_Type_Book.Text = "ทั้งหมด"
            ' The search text is set to the selected book's name before Get_datagridview runs, so
            ' the detail form opens already filtered to that book.
            .SearchControl1.Text = Book_name
            .Get_datagridview()
            .ShowDialog()
        End With
    End Sub
    Private Sub Btn_Edit_Book_ID_Click(sender As Object, e As EventArgs) Handles Btn_Edit_Book_ID.Click
        ' The rename dialog gets the current ID as the old value and an empty new value.
        With frm_Edit_ID
            .Text = "แก้ไขหมายเลขสมุดบัญชี"
            .Txt_Old_ID.Text = Book_ID
            .Txt_New_ID.Text = ""
            .Txt_New_ID.Focus()
            .ShowDialog()
        End With
    End Sub
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        ' Nothing is deleted unless the user confirms the prompt, which shows the stored Book_ID
        ' and Book_name.
        If confirm("คุณต้องการลบบัญชี " & Book_ID & " " & vbCrLf & vbCrLf & " ชื่อบัญชี   " & Book_name & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If
        Sql = "delete from TB_Book_Bank where Book_ID = '" & Replace(Book_ID, "'", "''") & "'"
        ' A result of 0 is treated as failure and stops before the sound, the refresh and the
        ' success message.
        If cmd_excuteNonquery() = 0 Then
            msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
            Exit Sub
        End If
        ' The grid is rebuilt before the success message so the deleted book is already gone when
        ' the message appears.
        PlaySoundEffect_Delete()
        'สร้าง DataGridView1
        Get_Data_To_GridView1()
        msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
    End Sub

#End Region

End Class
