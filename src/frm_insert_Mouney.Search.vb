' Searches the tb_Book_Bank ledger by date range, account book, entry type and text, fills
' ListView1 with either single entries or per-item totals, and shows receipt, payment and net
' totals below it. Each query is written into the shared Sql field and then run by
' cmd_excuteTeDataTable or a sibling helper, so Sql must be set just before each call. Clicking a
' ListView1 row, when the user's Chk_5 value is 1, loads that bill into the entry controls and its
' lines into ListView2. Enter-key handlers move focus through the entry fields in a fixed order.
Imports DevExpress.XtraEditors
Partial Public Class frm_insert_Mouney
    Inherits XtraForm

    Friend Sub Search_Data()

        Cursor.Current = Cursors.WaitCursor
        ' The placeholder text ("item / remark") counts as an empty search, so like '%%' matches
        ' any non-null Detail or Remark instead of filtering on the placeholder.
        If txt_Search.Text = "รายการ / หมายเหตุ" Then
            txt_Search.Text = ""
        End If

        ' Quotes are doubled for the SQL literal, and braces are doubled because the finished text
        ' goes through String.Format, which turns {{ back into { and would read a single brace as
        ' a placeholder. A search for a{1} becomes a{{1}} in the format string and a{1} in the
        ' query.
        Dim _Search As String = txt_Search.Text.Replace("'", "''").Replace("{", "{{").Replace("}", "}}")
        Dim _Book As String = Combo_Book_Name_Search.Text.Replace("'", "''").Replace("{", "{{").Replace("}", "}}")

        ' The "all account books" choice leaves out the Book_Name condition; any other book name
        ' adds Book_Name='...' to each side of the OR.
        If Combo_Book_Name_Search.Text = "สมุดบัญชีทั้งหมด" Then
            If Combo_Type.Text = "ทั้งหมด" Then
                ' AND binds tighter than OR, so the date range is repeated on both sides of OR.
                ' Each side then matches rows inside the range whose Detail or whose Remark holds
                ' the search text.
                Sql = String.Format("select * from tb_Book_Bank Where FT_Date Between '" & GetdateStart(Me.DateTimePicker2.Value) & "' AND '" & GetdateStart(Me.DateTimePicker3.Value) _
                                     & "' AND Detail like '%" & _Search & "%' OR FT_Date Between '" & GetdateStart(Me.DateTimePicker2.Value) & "' AND '" & GetdateStart(Me.DateTimePicker3.Value) & "' AND Remark like '%" & _Search & "%' Order By Date ASC")
            ElseIf Combo_Type.Text = "รายรับ" Then
                ' The Type condition takes Combo_Type.Text directly; in this branch it equals the
                ' income literal.
                Sql = String.Format("select * from tb_Book_Bank Where FT_Date Between '" & GetdateStart(Me.DateTimePicker2.Value) & "' AND '" & GetdateStart(Me.DateTimePicker3.Value) _
                                    & "' AND Type='" & Me.Combo_Type.Text & "' AND Detail like '%" & _Search & "%' OR FT_Date Between '" & GetdateStart(Me.DateTimePicker2.Value) & "' AND '" & GetdateStart(Me.DateTimePicker3.Value) _
                                    & "' AND Type='" & Me.Combo_Type.Text & "' AND Remark like '%" & _Search & "%' Order By Date ASC")
            ElseIf Combo_Type.Text = "รายจ่าย" Then
                Sql = String.Format("select * from tb_Book_Bank Where FT_Date Between '" & GetdateStart(Me.DateTimePicker2.Value) & "' AND '" & GetdateStart(Me.DateTimePicker3.Value) _
                                   & "' AND Type='" & Me.Combo_Type.Text & "' AND Detail like '%" & _Search & "%' OR FT_Date Between '" & GetdateStart(Me.DateTimePicker2.Value) & "' AND '" & GetdateStart(Me.DateTimePicker3.Value) _
                                   & "' AND Type='" & Me.Combo_Type.Text & "' AND Remark like '%" & _Search & "%' Order By Date ASC")

            ElseIf Combo_Type.Text = "ผลรวมรายการ" Then
                ' Totals mode groups by book, detail and type and filters on Detail only, not
                ' Remark or Type. The rows carry Total_Qty, TotalRCV and TotalPay instead of the
                ' per-entry columns.
                Sql = String.Format("select Book_Name,Type,Detail,sum(Qty)as Total_Qty,sum(T_M_RCV)as TotalRCV,sum(T_M_Pay)as TotalPay from tb_Book_Bank Where FT_Date Between '" & GetdateStart(Me.DateTimePicker2.Value) & "' AND '" & GetdateStart(Me.DateTimePicker3.Value) _
                                    & "' AND Detail like '%" & _Search & "%' Group By Book_Name,Detail,Type Order By Book_Name ASC")
            End If
        Else
            ' Same four modes as above, with Book_Name set to the chosen book on each side of the
            ' OR.
            If Combo_Type.Text = "ทั้งหมด" Then
                Sql = String.Format("select * from tb_Book_Bank Where FT_Date Between '" & GetdateStart(Me.DateTimePicker2.Value) & "' AND '" & GetdateStart(Me.DateTimePicker3.Value) _
                                     & "' AND Book_Name='" & _Book & "' AND Detail like '%" & _Search & "%' OR FT_Date Between '" & GetdateStart(Me.DateTimePicker2.Value) & "' AND '" & GetdateStart(Me.DateTimePicker3.Value) _
                                     & "' AND Book_Name='" & _Book & "' AND Remark like '%" & _Search & "%' Order By Date ASC")
            ElseIf Combo_Type.Text = "รายรับ" Then
                Sql = String.Format("select * from tb_Book_Bank Where FT_Date Between '" & GetdateStart(Me.DateTimePicker2.Value) & "' AND '" & GetdateStart(Me.DateTimePicker3.Value) _
                                    & "' AND Book_Name='" & _Book & "' AND Type='" & Me.Combo_Type.Text & "' AND Detail like '%" & _Search & "%' OR FT_Date Between '" & GetdateStart(Me.DateTimePicker2.Value) & "' AND '" & GetdateStart(Me.DateTimePicker3.Value) _
                                    & "' AND Book_Name='" & _Book & "' AND Type='" & Me.Combo_Type.Text & "' AND Remark like '%" & _Search & "%' Order By Date ASC")
            ElseIf Combo_Type.Text = "รายจ่าย" Then
                Sql = String.Format("select * from tb_Book_Bank Where FT_Date Between '" & GetdateStart(Me.DateTimePicker2.Value) & "' AND '" & GetdateStart(Me.DateTimePicker3.Value) _
                                   & "' AND Book_Name='" & _Book & "' AND Type='" & Me.Combo_Type.Text & "' AND Detail like '%" & _Search & "%' OR FT_Date Between '" & GetdateStart(Me.DateTimePicker2.Value) & "' AND '" & GetdateStart(Me.DateTimePicker3.Value) _
                                   & "' AND Book_Name='" & _Book & "' AND Type='" & Me.Combo_Type.Text & "' AND Remark like '%" & _Search & "%' Order By Date ASC")
            ElseIf Combo_Type.Text = "ผลรวมรายการ" Then
                Sql = String.Format("select Book_Name,Type,Detail,sum(Qty)as Total_Qty,sum(T_M_RCV)as TotalRCV,sum(T_M_Pay)as TotalPay from tb_Book_Bank Where FT_Date Between '" & GetdateStart(Me.DateTimePicker2.Value) & "' AND '" & GetdateStart(Me.DateTimePicker3.Value) _
                                    & "' AND Book_Name='" & _Book & "' AND Detail like '%" & _Search & "%' Group By Book_Name,Detail,Type Order By Book_Name ASC")
            End If

        End If


        ' If Combo_Type holds none of the four values, Sql keeps whatever it held before and that
        ' query is the one run here.
        If Combo_Type.Text = "ผลรวมรายการ" Then
            Dim dt As DataTable = cmd_excuteTeDataTable()
            Me.ListView1.Items.Clear()
            For i As Integer = 0 To dt.Rows.Count - 1

                ' Twelve columns; "-" fills the columns that have no single value for a group, and
                ' the summed receipt and payment go in columns 9 and 10, the same columns
                ' Total_Money reads in entry mode.
                Dim items(11) As String
                ' The list was just cleared, so the running number counts from 1.
                items(0) = Me.ListView1.Items.Count + 1
                items(1) = "-"
                items(2) = "-"
                items(3) = dt.Rows(i)("Book_Name")
                items(4) = dt.Rows(i)("Type")
                items(5) = dt.Rows(i)("Detail")
                items(6) = CDbl(dt.Rows(i)("Total_Qty")).ToString("#,##0")
                items(7) = "-"
                items(8) = "-"
                items(9) = CDbl(dt.Rows(i)("TotalRCV")).ToString("#,##0.00")
                items(10) = CDbl(dt.Rows(i)("TotalPay")).ToString("#,##0.00")
                items(11) = "-"

                Dim lvi As New ListViewItem(items)
                Me.ListView1.Items.Add(lvi)
            Next
        Else
            Dim dt As DataTable = cmd_excuteTeDataTable()
            Me.ListView1.Items.Clear()
            For i As Integer = 0 To dt.Rows.Count - 1

                ' Fourteen columns: per-entry fields, line totals in 9 and 10, then Remark and the
                ' two EM_ fields.
                Dim items(13) As String
                items(0) = Me.ListView1.Items.Count + 1
                items(1) = dt.Rows(i)("Date")
                items(2) = dt.Rows(i)("Bills")
                items(3) = dt.Rows(i)("Book_Name")
                items(4) = dt.Rows(i)("Type")
                items(5) = dt.Rows(i)("Detail")
                items(6) = CDbl(dt.Rows(i)("Qty")).ToString("#,##0")
                items(7) = CDbl(dt.Rows(i)("M_RCV")).ToString("#,##0.00")
                items(8) = CDbl(dt.Rows(i)("M_Pay")).ToString("#,##0.00")

                ' The multiplication takes Qty from the row and parses the price text back with
                ' CDbl, so it uses the rounded price. A Qty of 2 and an M_RCV of 1,500.00 give
                ' 3,000.00. A fractional Qty is multiplied as stored.
                Dim _1 As Double = CDbl(dt.Rows(i)("Qty")) * CDbl(items(7))
                ' Same calculation for the payment price in column 8.
                Dim _2 As Double = CDbl(dt.Rows(i)("Qty")) * CDbl(items(8))

                items(9) = _1.ToString("#,##0.00")
                items(10) = _2.ToString("#,##0.00")
                items(11) = dt.Rows(i)("Remark")
                items(12) = dt.Rows(i)("EM_RCV")
                items(13) = dt.Rows(i)("EM_Pay")

                Dim lvi As New ListViewItem(items)
                Me.ListView1.Items.Add(lvi)
            Next
        End If


        ' Rows are coloured in pairs, so an odd last row is skipped. With 5 rows, i takes 0 and 2,
        ' which colours rows 0 to 3 and leaves row 4 as it was.
        For i = 0 To ListView1.Items.Count - 2 Step 2

            ListView1.Items(i).BackColor = Color.White
            ListView1.Items(i + 1).BackColor = Color.LightYellow
        Next


        ' Totals come after the list is filled because they are summed from its columns.
        Call Total_Money()
        Call Color_Lisview()
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub Total_Money()

        ' Column 9 holds receipt amounts and column 10 payment amounts in both list modes.
        Dim _RCV As Double = Sum_Column_Currency(ListView1, 9)
        Dim _Pay As Double = Sum_Column_Currency(ListView1, 10)

        ' Net is receipts minus payments; 3,000.00 received and 1,200.00 paid show 1,800.00.
        Dim total_money As Double = _RCV - _Pay

        Txt_Total_RCV_M.Text = _RCV.ToString("#,##0.00")
        Txt_Total_Pay_M.Text = _Pay.ToString("#,##0.00")
        Txt_Total_Money.Text = total_money.ToString("#,##0.00")

    End Sub
    ''' <summary>
    ''' Enter moves focus along the entry order: book name, detail, quantity; e.Handled stops the
    ''' key from being processed any further.
    ''' </summary>
    Private Sub Combo_BK_Name_KeyDown(sender As Object, e As KeyEventArgs) Handles Combo_BK_Name.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Combo_Detail.Focus()
            Combo_Detail.SelectAll()
        End If
    End Sub
    Private Sub Combo_Detail_KeyDown(sender As Object, e As KeyEventArgs) Handles Combo_Detail.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Txt_Qty.Focus()
            Txt_Qty.SelectAll()
        End If
    End Sub

    Private Sub Txt_Money_Click(sender As Object, e As EventArgs) Handles Txt_Money.Click
        Txt_Money.Focus()
        Txt_Money.SelectAll()
    End Sub
    ''' <summary>
    ''' Uses KeyPress, so Enter is matched as the carriage-return character Chr(13) instead of
    ''' Keys.Enter.
    ''' </summary>
    Private Sub Txt_Money_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Money.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Combo_Remark.Focus()
            Combo_Remark.SelectAll()
        End If
    End Sub
    Private Sub Combo_Remark_KeyDown(sender As Object, e As KeyEventArgs) Handles Combo_Remark.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Btn_OK.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Fills the Detail and Remark drop-downs with values used before for the type in Lbl_Type;
    ''' Group By returns each value once. Lbl_Type must be set before the call.
    ''' </summary>
    Private Sub GetData_To_Combobox()
        Dim _Type As String = Lbl_Type.Text.Replace("'", "''")
        Sql = "select Detail from tb_Book_Bank Where Type='" & _Type & "' Group By Detail"
        cmd_excuteComboBoxAndListBox(Combo_Detail)

        Sql = "select Remark from tb_Book_Bank Where Type='" & _Type & "' Group By Remark"
        cmd_excuteComboBoxAndListBox(Combo_Remark)
    End Sub


    ''' <summary>
    ''' Loads the bill of the focused ListView1 row into the entry controls, fills ListView2 with
    ''' every line of that bill, then sets the buttons and colours to match the bill's type.
    ''' </summary>
    Private Sub GetData_totexbox()
        Try
            ' With no focused item, FocusedItem is Nothing and the exception is caught below,
            ' which ends the method.
            Dim _rowIndex As Integer = ListView1.FocusedItem.Index
            Dim _Bills As String = ListView1.Items(_rowIndex).SubItems(2).Text.Replace("'", "''")
            ' Only the String.Format queries further down need the brace-doubled form; the query
            ' just below is concatenated directly.
            Dim _BillsFormat As String = _Bills.Replace("{", "{{").Replace("}", "}}")

            Sql = "select * from tb_Book_Bank where Bills='" & _Bills & "'"
            Dim dt As DataTable = cmd_excuteTeDataTable()


            ' Rows(0) throws when no row matches, for example in totals mode where column 2 holds
            ' "-", and the method then exits through the Catch.
            DateTimePicker1.Value = dt.Rows(0).Item("Date")
            Txt_Bills.Text = dt.Rows(0).Item("Bills").ToString
            Combo_BK_Name.Text = dt.Rows(0).Item("Book_Name").ToString
            Lbl_Type.Text = dt.Rows(0).Item("Type").ToString
            Combo_EM_RCV.Text = dt.Rows(0).Item("EM_RCV").ToString
            Combo_EM_Pay.Text = dt.Rows(0).Item("EM_Pay").ToString


            ' Expense bills price each line from M_Pay; all other types use M_RCV.
            If Lbl_Type.Text = "รายจ่าย" Then

                Sql = String.Format("select * from tb_Book_Bank where Bills='" & _BillsFormat & "'")
                Dim dt_Income_Expense As DataTable = cmd_excuteTeDataTable()
                ListView2.Items.Clear()
                For i As Integer = 0 To dt_Income_Expense.Rows.Count - 1
                    Dim items(5) As String
                    items(0) = ListView2.Items.Count + 1
                    items(1) = dt_Income_Expense.Rows(i)("Detail")
                    items(2) = dt_Income_Expense.Rows(i)("Qty")
                    items(3) = CDbl(dt_Income_Expense.Rows(i)("M_Pay")).ToString("#,##0.00")
                    ' The line total multiplies Qty by the rounded price text; Qty 3 at 250.00
                    ' gives 750.00.
                    Dim _1 As Double = CDbl(items(2)) * CDbl(items(3))
                    items(4) = _1.ToString("#,##0.00")
                    items(5) = dt_Income_Expense.Rows(i)("Remark")
                    Dim lvi As New ListViewItem(items)
                    ListView2.Items.Add(lvi)
                Next
                Call Cal_Monney()
                Call Color_Listview2()
            Else

                Sql = String.Format("select * from tb_Book_Bank where Bills='" & _BillsFormat & "'")
                Dim dt_Income_Expense As DataTable = cmd_excuteTeDataTable()
                ListView2.Items.Clear()
                For i As Integer = 0 To dt_Income_Expense.Rows.Count - 1
                    Dim items(5) As String
                    items(0) = ListView2.Items.Count + 1
                    items(1) = dt_Income_Expense.Rows(i)("Detail")
                    items(2) = dt_Income_Expense.Rows(i)("Qty")
                    items(3) = CDbl(dt_Income_Expense.Rows(i)("M_RCV")).ToString("#,##0.00")
                    Dim _1 As Double = CDbl(items(2)) * CDbl(items(3))
                    items(4) = _1.ToString("#,##0.00")
                    items(5) = dt_Income_Expense.Rows(i)("Remark")
                    Dim lvi As New ListViewItem(items)
                    ListView2.Items.Add(lvi)
                Next
                Call Cal_Monney()
                Call Color_Listview2()
            End If

        Catch ex As Exception

            ' Any failure exits here, before the buttons, label colour and ListView2 colours are
            ' updated, so they keep their previous state.
            Exit Sub
        End Try

        ' The button for the loaded bill's own type is disabled and the other one enabled; an
        ' income bill disables Btn_RCV_M.
        If Lbl_Type.Text = "รายรับ" Then
            Btn_RCV_M.Enabled = False
            Btn_Pay_M.Enabled = True
        Else
            Btn_RCV_M.Enabled = True
            Btn_Pay_M.Enabled = False
        End If
        Call Lbl_Color()

        ListView1.Focus()
        ' Expense lines are shown in red; every other type in green.
        For j As Integer = 0 To ListView2.Items.Count - 1
            Select Case Lbl_Type.Text
                Case "รายจ่าย"
                    ListView2.Items(j).ForeColor = Color.Red

                Case Else
                    ListView2.Items(j).ForeColor = Color.Green
            End Select
        Next

    End Sub
    ''' <summary>
    ''' Clears the entry fields, generates a new ID and sets the entry date to today for a new
    ''' record.
    ''' </summary>
    Private Sub CheckButton2_Click(sender As Object, e As EventArgs) Handles CheckButton2.Click
        Call Claer_Textbox()
        Call genarate_Grp_Prd_ID()
        DateTimePicker1.Value = Today
    End Sub

    Private Sub ListView1_Click(sender As Object, e As EventArgs) Handles ListView1.Click
        ' Reads the Chk_5 value for the user shown in the main form's status label; only a value
        ' of exactly 1 allows the row to load.
        Sql = "select Chk_5 from tb_User_Account where Username='" & Frm_main.StatusLabel_Username.Text.Replace("'", "''") & "'"
        Dim _Res As Double = cmd_excuteScalar()
        If _Res = 1 Then
            Call GetData_totexbox()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        ' A search needs a book name; with none chosen, focus goes to the book box and a warning
        ' is shown.
        If Combo_Book_Name_Search.Text = "" Then
            Combo_Book_Name_Search.Focus()
            msg_confirm("กรุุณาเลือกชื่อสมุดบัญชี !", "แจ้งเตือน")
            Exit Sub
        End If

        Call Search_Data()

    End Sub

    Private Sub btn_Refrest_Click(sender As Object, e As EventArgs) Handles btn_Refrest.Click
        ' Both ends of the search range are set to the entry date, with type reset to all and no
        ' search text.
        DateTimePicker2.Value = DateTimePicker1.Value
        DateTimePicker3.Value = DateTimePicker1.Value
        Combo_Type.Text = "ทั้งหมด"
        txt_Search.Text = ""

        Call Search_Data()

    End Sub

    ''' <summary>
    ''' Searches again whenever the book changes, without the empty-name check done by
    ''' Btn_Search_Click.
    ''' </summary>
    Private Sub Combo_Book_Search_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Book_Name_Search.SelectedIndexChanged
        Call Search_Data()

    End Sub

End Class
