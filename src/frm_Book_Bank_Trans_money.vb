' Moves money between two bank books by writing a pair of rows in TB_Book_Bank_Transaction that
' share one TransID: an Expense row on the source book (Txt_Book_ID_1) and an Income row on the
' destination book (Txt_Book_ID_2). btn_confrim_Click checks the inputs and, depending on the
' button caption, calls Insert_into for a new transfer or Update_table to edit the pair named by
' Lbl_TransID. Each method writes the expense half first and writes the income half only if the
' expense write affected a row. Once both halves succeed, the grid on frm_Book_Bank_Lis is
' reloaded and this form closes.
Imports DevExpress.XtraEditors.Controls
Public Class frm_Book_Bank_Trans_money
    Private Sub frm_Book_Bank_Trans_money_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = My.Resources.Home_icon
    End Sub
    Private Sub Txt_Book_ID_2_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Book_ID_2.ButtonClick
        With frm_Book_Bank_select
            ' Sql is filled before the helper call because the helper takes no query argument,
            ' only the combo to fill.
            Sql = "select Distinct Book_Type from TB_Book_Bank Order by Book_Type ASC"
            cmd_excuteComboBoxAndListBox(.Combo_Type_Book)
            ' After the distinct types are loaded, one extra item is appended and preselected as
            ' the default choice.
            .Combo_Type_Book.Items.Add("ทั้งหมด")
            .Combo_Type_Book.Text = "ทั้งหมด"
            .ShowDialog()
        End With
    End Sub

    Private Sub Txt_Book_ID_2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Book_ID_2.KeyPress
        ' Marking every key as handled makes the box read-only to typing, so the destination can't
        ' be typed in here.
        e.Handled = True
    End Sub

    Private Sub Txt_Money_Trans_Leave(sender As Object, e As EventArgs) Handles Txt_Money_Trans.Leave
        ' Text that isn't numeric is left as it is and is rejected later in btn_confrim_Click. For
        ' example, "1234.5" becomes "1,234.50".
        If IsNumeric(Txt_Money_Trans.Text) Then
            Dim amount As Double = Txt_Money_Trans.Text
            Txt_Money_Trans.Text = amount.ToString("#,##0.00")
        End If
    End Sub
    Private Sub btn_confrim_Click(sender As Object, e As EventArgs) Handles btn_confrim.Click
        If Txt_Book_ID_2.Text = "" Then
            msg_confirm("กรุณาเลือกบัญชีปลายทาง !", "แจ้งเตือน")
        ElseIf Txt_Book_ID_1.Text = Txt_Book_ID_2.Text Then
            msg_confirm("บัญชีต้นทางและบัญชีปลายทาง ไม่ควรเป็นบัญชีเดียวกัน !", "แจ้งเตือน")
        ElseIf IsNumeric(Txt_Money_Trans.Text) = False Then
            msg_confirm("กรุณาระบุยอดเงินให้ถูกต้อง !", "แจ้งเตือน")
        Else
            ' The transfer is refused only when it exceeds the balance, so 500 against a balance
            ' of 500 passes.
            Dim Money_balance As Double = Txt_Money_Balance.Text
            Dim Money_Trans As Double = Txt_Money_Trans.Text
            If Money_Trans > Money_balance Then
                msg_confirm("ยอดเงินคงเหลือ ไม่เพียงพอต่อการโอน !", "แจ้งเตือน")
                Exit Sub
            End If
            ' The button caption chooses the mode: the insert caption creates a new pair, and any
            ' other caption edits an existing one.
            If btn_confrim.Text = "ยืนยันการโอน" Then
                If confirm("คุณต้องการโอนยอดเงิน ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                    Exit Sub
                End If
                Insert_into()
            Else
                If confirm("คุณต้องการแก้ไขการโอนยอดเงิน ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                    Exit Sub
                End If
                Update_table()
            End If
        End If
    End Sub
    Private Sub Insert_into()
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Dim newID As String = ""
        ' A single query returns the current largest TransID and the server's year and month as
        ' yyMM. Ordering by length first makes "2405-1000" rank above "2405-999".
        Sql = "SELECT (SELECT TOP 1 TransID FROM TB_Book_Bank_Transaction ORDER BY LEN(TransID) DESC, TransID DESC) AS MaxID, FORMAT(GETDATE(),'yyMM','TH') AS YearMonth"
        Dim dt As DataTable = cmd_excuteTeDataTable()
        If dt.Rows.Count > 0 Then
            Dim maxID As String = If(IsDBNull(dt.Rows(0)("MaxID")), "", dt.Rows(0)("MaxID").ToString())
            Dim yearMonth As String = dt.Rows(0)("YearMonth").ToString()
            If Not String.IsNullOrEmpty(maxID) AndAlso maxID.Contains("-") Then
                ' Only the part after the dash is kept and the current yearMonth replaces the
                ' prefix. For example, "2404-017" read when yearMonth is "2405" yields "2405-018".
                ' The counter is padded to at least three digits.
                Dim maxNumber As Integer = CInt(maxID.Split("-")(1)) + 1
                newID = yearMonth & "-" & maxNumber.ToString("D3")
            Else
                newID = yearMonth & "-001" ' ในกรณีที่ไม่มี MaxID จาก query หลัก
            End If
        Else
            ' This branch falls back to the client clock for the prefix.
            newID = Format(Now, "yyMM") & "-001"
        End If
        connect()
        Sql = "insert into TB_Book_Bank_Transaction (TransID,Trans_Date,Trans_book_id,Memmo,Expense) values(@TransID,@Trans_Date,@Trans_book_id,@Memmo,@Expense)"
        ' An empty setting sends the command through Cn, otherwise Cn2. The same choice is
        ' repeated before every command in this form.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("TransID", newID)
        cmd.Parameters.AddWithValue("Trans_Date", GetdateStart(DateTimePicker1.Value))
        cmd.Parameters.AddWithValue("Trans_book_id", Txt_Book_ID_1.Text)
        cmd.Parameters.AddWithValue("Memmo", Txt_Memmo.Text)
        ' CDbl accepts the thousands separators added by the Leave handler.
        cmd.Parameters.AddWithValue("Expense", CDbl(Txt_Money_Trans.Text))
        ' If the expense insert affects no rows, the failure message shows and no income row is
        ' written. If the income insert affects none, no message appears and the form stays open.
        If cmd.ExecuteNonQuery() > 0 Then
            connect()
            Sql = "insert into TB_Book_Bank_Transaction (TransID,Trans_Date,Trans_book_id,Memmo,Income) values(@TransID,@Trans_Date,@Trans_book_id,@Memmo,@Income)"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            ' Reusing newID is what links the income row to its expense row.
            cmd.Parameters.AddWithValue("TransID", newID)
            cmd.Parameters.AddWithValue("Trans_Date", GetdateStart(DateTimePicker1.Value))
            cmd.Parameters.AddWithValue("Trans_book_id", Txt_Book_ID_2.Text)
            cmd.Parameters.AddWithValue("Memmo", Txt_Memmo.Text)
            cmd.Parameters.AddWithValue("Income", CDbl(Txt_Money_Trans.Text))
            If cmd.ExecuteNonQuery() > 0 Then
                ' Reloading the list form's grid before closing makes the new pair show without a
                ' manual refresh.
                frm_Book_Bank_Lis.Get_Data_To_GridView1()
                msg_ok("โอนยอดเงิน สำเร็จ", "สำเร็จ")
                Me.Close()
            End If
        Else
            msg_confirm("การโอนยอด ไม่สำเร็จ !", "แจ้งเตือน")
        End If
    End Sub

    Private Sub Update_table()
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        connect()
        ' The expense row is matched by TransID plus the source book ID. The income row is matched
        ' by TransID and the other book ID, and is moved to the chosen destination book.
        Sql = "UPDATE TB_Book_Bank_Transaction SET Trans_Date=@Trans_Date, Memmo=@Memmo, Expense=@Expense WHERE TransID=@TransID AND Trans_book_id=@Trans_book_id"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        ' Both updates find the pair through the text of Lbl_TransID.
        cmd.Parameters.AddWithValue("TransID", Lbl_TransID.Text)
        cmd.Parameters.AddWithValue("Trans_Date", GetdateStart(DateTimePicker1.Value))
        cmd.Parameters.AddWithValue("Trans_book_id", Txt_Book_ID_1.Text)
        cmd.Parameters.AddWithValue("Memmo", Txt_Memmo.Text)
        cmd.Parameters.AddWithValue("Expense", CDbl(Txt_Money_Trans.Text))
        ' If the stored source book differs from Txt_Book_ID_1, this update matches nothing and
        ' the failure message shows.
        If cmd.ExecuteNonQuery() > 0 Then
            connect()
            Sql = "UPDATE TB_Book_Bank_Transaction SET Trans_Date=@Trans_Date, Memmo=@Memmo, Income=@Income, Trans_book_id=@Trans_book_id WHERE TransID=@TransID AND Trans_book_id<>@Src_book_id"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("TransID", Lbl_TransID.Text)
            cmd.Parameters.AddWithValue("Trans_Date", GetdateStart(DateTimePicker1.Value))
            cmd.Parameters.AddWithValue("Trans_book_id", Txt_Book_ID_2.Text)
            cmd.Parameters.AddWithValue("Src_book_id", Txt_Book_ID_1.Text)
            cmd.Parameters.AddWithValue("Memmo", Txt_Memmo.Text)
            cmd.Parameters.AddWithValue("Income", CDbl(Txt_Money_Trans.Text))
            If cmd.ExecuteNonQuery() > 0 Then
                frm_Book_Bank_Lis.Get_Data_To_GridView1()
                msg_ok("แก้ไขโอนยอดเงิน สำเร็จ", "สำเร็จ")
                Me.Close()
            End If
        Else
            msg_confirm("การแก้ไขโอนยอด ไม่สำเร็จ !", "แจ้งเตือน")
        End If
    End Sub

End Class
