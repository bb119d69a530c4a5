' Lists bank-book transfers, edits them and deletes them. Each transfer is a TransID whose
' positive-expense group (sending book) is paired with its positive-income group (receiving book),
' shown in DataGridView1 with a bold grey total row. Get_datagridview is the only reload path; the
' type combo, the search box, the search button and delete all call it. A click in a "..." column
' stores TransID and BookName in fields and pops up the context menu. The menu's Opening handler
' grants edit and delete by permission, and those handlers then use the stored fields.
Imports System.ComponentModel

Public Class frm_Book_Bank_Trans_detail

    Private Sub frm_Book_Bank_Trans_detail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Resources.Home_icon
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            ' Column 0 stays narrow and is never filled by Get_datagridview. Data starts at cell
            ' 1, and the total-row styling also skips column 0.
            .Columns(0).Width = 50
        End With
    End Sub
    ''' <summary>
    ''' The combo's text goes into the WHERE clause, so any change of selection re-runs the whole
    ''' query.
    ''' </summary>
    Private Sub Combo_Division_filter_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Type_Book.SelectedIndexChanged
        Get_datagridview()
    End Sub
    ''' <summary>
    ''' Each key press restarts a 2000 ms delay keyed by the form name, so the grid reloads once
    ''' after typing stops. Emptying the box with keys cancels the pending reload and reloads at once.
    ''' </summary>
    Private Sub SearchControl1_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles SearchControl1.KeyUp
        If String.IsNullOrWhiteSpace(SearchControl1.Text) Then
            'หากไม่มีการพิมพ์อะไร หรือล้างข้อความในช่อง
            M_gn.StopTimer(Me.Name)
            Get_datagridview()
        Else
            'เริ่มต้นการนับเวลาใหม่ทุกครั้งที่มีการพิมพ์
            M_gn.StartDelayedAction(Me.Name, 2000, Sub() Get_datagridview())
        End If
    End Sub

    ''' <summary>
    ''' Clearing Text in code does not raise KeyUp, so the reload happens here directly, with no
    ''' delay.
    ''' </summary>
    Private Sub SearchControl1_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SearchControl1.ButtonPressed
        SearchControl1.Text = ""
        Get_datagridview()
    End Sub
    Friend Sub Get_datagridview()

        ' Matches a substring of the sending book's name only. Doubling quotes keeps input inside
        ' the literal: typing a'b produces LIKE '%a''b%'.
        Dim Searchtxt = "Name_Expense.Book_Name LIKE '%" & Replace(SearchControl1.Text, "'", "''") & "%'"
        Dim Combo_Type As String = ""

        ' The literal entry "ทั้งหมด" adds no type condition. Any other entry adds an exact
        ' Book_Type match.
        If Combo_Type_Book.Text <> "ทั้งหมด" Then
            ' The clause begins with AND and has no leading space. It relies on the space between
            ' {Searchtxt} and {Combo_Type} in the query below.
            Combo_Type = "AND Name_Expense.Book_Type = '" & Replace(Combo_Type_Book.Text, "'", "''") & "'"
        End If

        ' The outgoing (CTE1) and incoming (CTE2) groups are joined on TransID. If either side has
        ' more than one group for a TransID, for example different dates or memos, each
        ' combination becomes a row. The permission join keeps only transfers whose sending book
        ' has a TB_Book_Bank_Permiss row.
        M_cd.Sql = $"WITH CTE1 AS (
            --โอนออก
                SELECT 
                    TransID,
		            Trans_Date,
                    Trans_book_id,
		            Memmo,
                    SUM(Expense) AS Expense
                FROM TB_Book_Bank_Transaction GROUP BY TransID, Trans_Date, Trans_book_id, Memmo HAVING SUM(Expense) > 0
            ),

            CTE2 AS(
            --รับโอน
                SELECT 
                    TransID,
		            Trans_Date,
                    Trans_book_id,
		            Memmo,
                    SUM(Income) AS Income
                FROM TB_Book_Bank_Transaction GROUP BY TransID,Trans_Date, Trans_book_id, Memmo HAVING SUM(Income) > 0
            ),
            CTE3_BookName AS(
            --สมุดบัญชี
                SELECT 
                    Book_ID,
		            Book_Name,
                    Book_Bank_Name,
                    Book_Loca,
		            Book_Type
                FROM TB_Book_Bank
            )

            SELECT FORMAT(CTE1.Trans_Date,'dd MMM yy','TH')AS Trans_DateTH,
            CTE1.TransID,
            Name_Expense.Book_Type,
            (CTE1.Trans_book_id)AS Bookid_Expense,
            (Name_Expense.Book_Name)As Name_Expense,
            (CTE2.Trans_book_id)AS Bookid_income,
            (Name_Income.Book_Name)AS Name_Income,
            (CTE1.Expense)AS Monney_Expense,
            CTE1.Memmo
            FROM CTE1 
            INNER JOIN CTE2 ON CTE1.TransID=CTE2.TransID 
            INNER JOIN CTE3_BookName Name_Expense ON CTE1.Trans_book_id=Name_Expense.Book_ID 
            INNER JOIN CTE3_BookName Name_Income ON CTE2.Trans_book_id=Name_Income.Book_ID
            INNER JOIN TB_Book_Bank_Permiss Tbp ON CTE1.Trans_book_id=Tbp.Book_ID
            WHERE {Searchtxt} {Combo_Type} 
            ORDER BY CTE1.Trans_Date, Name_Expense.Book_Name ASC"
        ' The call runs whatever is in the shared M_cd.Sql, so the assignment must come
        ' immediately before it.
        Dim DTTB As DataTable = M_cd.cmd_excuteTeDataTable()

        With DataGridView1
            ' Removes the previous results, including the previous total row, so totals are never
            ' added twice.
            .Rows.Clear()
            For i = 0 To DTTB.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 25
                ' Gives a 1-based running number, so the first data row shows 1.
                .Rows(i).Cells(1).Value = i + 1
                .Rows(i).Cells(2).Value = DTTB.Rows(i).Item("Trans_DateTH").ToString()
                .Rows(i).Cells(3).Value = DTTB.Rows(i).Item("TransID").ToString()
                .Rows(i).Cells(4).Value = DTTB.Rows(i).Item("Book_Type").ToString()
                .Rows(i).Cells(5).Value = DTTB.Rows(i).Item("Bookid_Expense").ToString() & " " & DTTB.Rows(i).Item("Name_Expense").ToString()
                .Rows(i).Cells(6).Value = DTTB.Rows(i).Item("Bookid_income").ToString() & " " & DTTB.Rows(i).Item("Name_Income").ToString()
                .Rows(i).Cells(7).Value = DTTB.Rows(i).Item("Memmo").ToString()
                ' Formats the amount with thousands separators: 1234.5 becomes "1,234.50".
                .Rows(i).Cells(8).Value = CDbl(DTTB.Rows(i).Item("Monney_Expense")).ToString("#,##0.00")
            Next

            '' **** ทำยอดรวม
            Dim Total_expense As Double = CDbl(M_listview.Sum_Column_DataGridView(DataGridView1, 8))
            Dim Total_Format As String = "###,###,##0.00"
            ' The new row's index equals the count before Add. With 3 data rows the total goes at
            ' index 3; with no data it goes at index 0.
            Dim idx_position_total As Integer = .Rows.Count
            .Rows.Add()
            .Rows(idx_position_total).Height = 25
            .Rows(idx_position_total).Cells(8).Value = Format(Total_expense, Total_Format)
            For i = 1 To .Columns.Count - 1
                .Rows(idx_position_total).Cells(i).Style.BackColor = Color.LightGray
                .Rows(idx_position_total).Cells(i).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
            Next
        End With
    End Sub
    ''' <summary>
    ''' Set by the last "..." click and read later by the edit and delete handlers. The values
    ''' persist until the next click.
    ''' </summary>
    Private TransID, BookName As String
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try
            With DataGridView1
                ' On the total row, cell 3 is empty, and VB treats Nothing <> "" as False, so no
                ' menu opens. Any exception here is silently ignored.
                If .Columns.Item(e.ColumnIndex).HeaderText = "..." Then

                    TransID = .Rows(e.RowIndex).Cells(3).Value
                    BookName = .Rows(e.RowIndex).Cells(5).Value
                    If .Rows(e.RowIndex).Cells(3).Value <> "" Then
                        ' Shows the menu at the current mouse position on screen.
                        Dim POINT As Point = New Point(Control.MousePosition.X, Control.MousePosition.Y)
                        ContextMenuStrip1.Show(POINT)
                    End If
                End If
            End With
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Both items are reset to a disabled, restricted label on every opening, so rights from an
    ''' earlier opening never carry over. Each item is then enabled only if its own permission code
    ''' passes.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        Btn_Edit.Text = "1. แก้ไขการ(จำกัดสิทธิ์)"
        Btn_Delete.Text = "2. ลบข้อมูล(จำกัดสิทธิ์)"
        Btn_Edit.Enabled = False
        Btn_Delete.Enabled = False

        If M_permiss.HasPermission("chk_64") Then
            Btn_Edit.Text = "1. แก้ไขข้อมูล"
            Btn_Edit.Enabled = True
        End If
        If M_permiss.HasPermission("chk_65") Then
            Btn_Delete.Text = "2. ลบข้อมูล"
            Btn_Delete.Enabled = True
        End If
    End Sub

    Private Sub Btn_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Edit.Click
        Try
            ' Uses the same CTEs as the list, but without the permission join or the search
            ' filters. It selects the raw Trans_Date for the date picker and filters by the stored
            ' TransID.
            M_cd.Sql = $"WITH CTE1 AS (
            --โอนออก
                SELECT 
                    TransID,
		            Trans_Date,
                    Trans_book_id,
		            Memmo,
                    SUM(Expense) AS Expense
                FROM TB_Book_Bank_Transaction GROUP BY TransID, Trans_Date, Trans_book_id, Memmo HAVING SUM(Expense) > 0
            ),

            CTE2 AS(
            --รับโอน
                SELECT 
                    TransID,
		            Trans_Date,
                    Trans_book_id,
		            Memmo,
                    SUM(Income) AS Income
                FROM TB_Book_Bank_Transaction GROUP BY TransID,Trans_Date, Trans_book_id, Memmo HAVING SUM(Income) > 0
            ),
            CTE3_BookName AS(
            --สมุดบัญชี
                SELECT 
                    Book_ID,
		            Book_Name,
                    Book_Bank_Name,
                    Book_Loca,
		            Book_Type
                FROM TB_Book_Bank
            )

            SELECT 
            CTE1.Trans_Date,
            FORMAT(CTE1.Trans_Date,'dd MMM yy','TH')AS Trans_DateTH,
            CTE1.TransID,
            Name_Expense.Book_Type,
            (CTE1.Trans_book_id)AS Bookid_Expense,
            (Name_Expense.Book_Name)As Name_Expense,
            (CTE2.Trans_book_id)AS Bookid_income,
            (Name_Income.Book_Name)AS Name_Income,
            (CTE1.Expense)AS Monney_Expense,
            CTE1.Memmo
            FROM CTE1 
            INNER JOIN CTE2 ON CTE1.TransID=CTE2.TransID 
            INNER JOIN CTE3_BookName Name_Expense ON CTE1.Trans_book_id=Name_Expense.Book_ID 
            INNER JOIN CTE3_BookName Name_Income ON CTE2.Trans_book_id=Name_Income.Book_ID
            WHERE CTE1.TransID='" & Replace(TransID, "'", "''") & "'"
            Dim DTTB As DataTable = M_cd.cmd_excuteTeDataTable()

            With frm_Book_Bank_Trans_money
                ' Only the first row is used. If no row comes back, Rows(0) throws and the Catch
                ' below reports the error.
                .Lbl_TransID.Text = DTTB.Rows(0).Item("TransID").ToString()
                .Txt_Book_ID_1.Text = DTTB.Rows(0).Item("Bookid_Expense").ToString()
                .Txt_Book_Name_1.Text = DTTB.Rows(0).Item("Name_Expense").ToString()
                ' Fills in the sending book's current balance, computed by M_bil from its book id.
                .Txt_Money_Balance.Text = M_bil.GetTotal_Money_Balanse(DTTB.Rows(0).Item("Bookid_Expense").ToString())
                .DateTimePicker1.Value = DTTB.Rows(0).Item("Trans_Date").ToString()
                .Txt_Book_ID_2.Text = DTTB.Rows(0).Item("Bookid_income").ToString()
                .Txt_Book_Name_2.Text = DTTB.Rows(0).Item("Name_Income").ToString()
                .Txt_Money_Trans.Text = CDbl(DTTB.Rows(0).Item("Monney_Expense")).ToString("#,##0.00")
                .Txt_Memmo.Text = DTTB.Rows(0).Item("Memmo").ToString()
                ' The red relabelled button marks the transfer form as being in edit mode, not
                ' new-transfer mode.
                .btn_confrim.Text = "แก้ไขการโอน"
                .btn_confrim.ForeColor = Color.Red
                .ShowDialog()

            End With
        Catch ex As Exception
            M_cd.msg_confirm("กระบวนการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        ' BookName holds cell 5's text, which is the book id and name joined by a space.
        If M_cd.confirm("คุณต้องการลบรายการโอน ( " & BookName & " )" & vbCrLf & vbCrLf & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' Removes every row with this TransID, so the expense and income sides of the transfer are
        ' deleted together.
        M_cd.Sql = "delete from TB_Book_Bank_Transaction where TransID = '" & Replace(TransID, "'", "''") & "'"
        ' Zero affected rows counts as failure, and the refreshes below are skipped.
        If M_cd.cmd_excuteNonquery() = 0 Then
            M_cd.msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
            Exit Sub
        End If

        M_gn.PlaySoundEffect_Delete()
        ' Refreshes the book list form and this grid, so both show the deletion.
        frm_Book_Bank_Lis.Get_Data_To_GridView1()
        Call Get_datagridview()
        M_cd.msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")

    End Sub
End Class
