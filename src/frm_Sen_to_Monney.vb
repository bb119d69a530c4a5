' Moves an amount from one bank book to another by writing a pair of rows to tb_Book_Bank. Picking
' a book in either combo box loads its ID, its Book_S value and its received, paid and remaining
' totals, and the Enter key walks focus from source to destination to amount to remark to the
' confirm button. The confirm handler validates the input, gives each row its own bill number, and
' inserts an outgoing row for the source and an incoming row for the destination inside one
' transaction. It then may post a notification with both new balances, resets the fields and
' closes the form. The cmd_excute helpers take no query argument, so the shared Sql variable is
' set just before each call.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Public Class frm_Sen_to_Monney
    Private Sub frm_Sen_to_Monney_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' tb_Book_Bank holds many rows per book, so GROUP BY gives one combo entry per distinct
        ' name.
        Sql = "select Book_Name from tb_Book_Bank Group By Book_Name"
        cmd_excuteComboBoxAndListBox(Comb_Book_Name1)
        Sql = "select Book_Name from tb_Book_Bank Group By Book_Name"
        cmd_excuteComboBoxAndListBox(Comb_Book_Name2)
        Sql = "select Remark from tb_Book_Bank Group By Remark"
        cmd_excuteComboBoxAndListBox(Combo_Remark)
    End Sub

    Private Sub Comb_Book_Name1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Comb_Book_Name1.SelectedIndexChanged
        Try
            ' The first matching row supplies the ID and Book_S. If no row matches, Rows(0) throws
            ' and the Catch stops the handler before any totals are computed.
            Sql = "select * from tb_Book_Bank where Book_Name='" & Comb_Book_Name1.Text.Replace("'", "''") & "'"
            Dim DT_Book As DataTable = cmd_excuteTeDataTable()
            Txt_Book_ID1.Text = DT_Book.Rows(0).Item("Book_ID").ToString
            Txt_Book_S1.Text = DT_Book.Rows(0).Item("Book_S").ToString
        Catch ex As Exception
            msg_confirm("เลือกข้อมูลผิดพลาด !" & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try
        ' This runs after the Try only when the lookup succeeded, using the ID it put in the
        ' text box.
        Dim dt = executeSql("select sum(T_M_RCV)as Total_RCV,sum(T_M_Pay)as Total_Pay from tb_Book_Bank Where Book_ID='" & Txt_Book_ID1.Text.Replace("'", "''") & "'")
        Dim RCV As Double = dt(0)("Total_RCV")
        Dim Pay As Double = dt(0)("Total_Pay")
        ' The balance is received minus paid. For example, 5000 received and 1200 paid shows
        ' "3,800.00  บาท".
        Dim Monney As Double = RCV - Pay
        Lbl_RCV.Text = RCV.ToString("#,##0.00") & "  บาท"
        Lbl_Pay.Text = Pay.ToString("#,##0.00") & "  บาท"
        Lbl_Monney.Text = Monney.ToString("#,##0.00") & "  บาท"
    End Sub

    Private Sub Comb_Book_Name2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Comb_Book_Name2.SelectedIndexChanged
        ' A destination equal to the source is refused. Focus goes back to the destination box and
        ' its ID, Book_S and totals are not loaded.
        If Comb_Book_Name1.Text = Comb_Book_Name2.Text Then
            Comb_Book_Name2.Focus()
            Comb_Book_Name2.SelectAll()
            msg_confirm("กรุณาเลือกสมุดบัญชีปลายทางให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        End If
        Try
            Sql = "select * from tb_Book_Bank where Book_Name='" & Comb_Book_Name2.Text.Replace("'", "''") & "'"
            Dim DT_Book As DataTable = cmd_excuteTeDataTable()
            Txt_Book_ID2.Text = DT_Book.Rows(0).Item("Book_ID").ToString
            Txt_Book_S2.Text = DT_Book.Rows(0).Item("Book_S").ToString
        Catch ex As Exception
            msg_confirm("เลือกข้อมูลผิดพลาด !" & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try
        Dim dt = executeSql("select sum(T_M_RCV)as Total_RCV,sum(T_M_Pay)as Total_Pay from tb_Book_Bank Where Book_ID='" & Txt_Book_ID2.Text.Replace("'", "''") & "'")
        Dim RCV As Double = dt(0)("Total_RCV")
        Dim Pay As Double = dt(0)("Total_Pay")
        Dim Monney As Double = RCV - Pay
        Lbl_RCV2.Text = RCV.ToString("#,##0.00") & "  บาท"
        Lbl_Pay2.Text = Pay.ToString("#,##0.00") & "  บาท"
        Lbl_Monney2.Text = Monney.ToString("#,##0.00") & "  บาท"
    End Sub

    Private Sub Comb_Book_Name1_KeyDown(sender As Object, e As KeyEventArgs) Handles Comb_Book_Name1.KeyDown
        ' Enter moves focus to the next field in the entry order instead of being handled by the
        ' combo box.
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Comb_Book_Name2.Focus()
            Comb_Book_Name2.SelectAll()
        End If
    End Sub

    Private Sub Comb_Book_Name2_KeyDown(sender As Object, e As KeyEventArgs) Handles Comb_Book_Name2.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Txt_Money.Focus()
            Txt_Money.SelectAll()
        End If
    End Sub

    Private Sub Txt_Money_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Money.KeyPress
        ' Chr(13) is the Enter key, which is caught in KeyPress for the amount box, unlike the
        ' KeyDown used by the combo boxes.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Combo_Remark.Focus()
            Combo_Remark.SelectAll()
        End If
    End Sub

    Private Sub Combo_Remark_KeyDown(sender As Object, e As KeyEventArgs) Handles Combo_Remark.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Btn_Con_firm.Focus()
        End If
    End Sub

    Private Sub Btn_Con_firm_Click(sender As Object, e As EventArgs) Handles Btn_Con_firm.Click
        ' The combo boxes accept typed text, so each name is counted against the table to make
        ' sure it names an existing book.
        Sql = "select count (*) from tb_Book_Bank where Book_Name='" & Comb_Book_Name1.Text.Replace("'", "''") & "'"
        If cmd_excuteScalar() <= 0 Then
            Comb_Book_Name1.Focus()
            Comb_Book_Name1.SelectAll()
            msg_confirm("กรุณาเลือกชื่อสมุดบัญชี ต้นทาง ให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        End If

        Sql = "select count (*) from tb_Book_Bank where Book_Name='" & Comb_Book_Name2.Text.Replace("'", "''") & "'"
        If cmd_excuteScalar() <= 0 Then
            Comb_Book_Name2.Focus()
            Comb_Book_Name2.SelectAll()
            msg_confirm("กรุณาเลือกชื่อสมุดบัญชี ปลายทาง ให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        End If
        ' Money_Total sums M_Total_Next for the source ID that the selection handler put in
        ' Txt_Book_ID1. Each transfer row stores its signed amount in that column.
        Dim dt = executeSql("select sum(T_M_RCV)as Total_RCV,sum(T_M_Pay)as Total_Pay,sum(M_Total_Next)as Money_Total from tb_Book_Bank Where Book_ID ='" & Txt_Book_ID1.Text.Replace("'", "''") & "'")
        Dim Total_Money As Double = dt(0)("Money_Total")
        ' The text may hold thousands separators put there by Txt_Money_Leave, such as "1,234.00".
        ' It is converted using the current culture, and text that is not a number counts as 0.
        Dim Money_insert As Double
        Double.TryParse(Txt_Money.Text, Money_insert)
        ' For example, with a Money_Total of 3000 and an amount of "3,500.00", the transfer is
        ' refused here.
        If Money_insert > Total_Money Then
            msg_confirm("ยอดเงินในสมุดบัญชี ไม่เพียงพอต่อการโอน กรุณาใส่ยอดใหม่อีกครั้ง !", "แจ้งเตือน")
            Txt_Money.Focus()
            Txt_Money.SelectAll()
            Exit Sub
        End If

        ' The amount is compared as a number, so values under 1 (or no number) are refused.
        If Money_insert < 1 Then
            msg_confirm("ยอดเงินไม่ควรน้อยกว่า 1 บาท กรุณาใส่ยอดใหม่อีกครั้ง !", "แจ้งเตือน")
            Txt_Money.Focus()
            Txt_Money.SelectAll()
            Exit Sub
        End If

        ' This is checked again here because the destination handler only runs when the selection
        ' changes, and typed text can match the source.
        If Comb_Book_Name1.Text = Comb_Book_Name2.Text Then
            msg_confirm("ชื่อสมุดบัญชี ต้นทาง และ ชื่อสมุดบัญชี ปลายทาง ไม่ควรเป็นชื่อเดียวกัน กรุณาตรวจสอบ !", "แจ้งเตือน")
            Exit Sub
        End If

        ' Answering No leaves the tables untouched, since nothing has been written yet.
        If confirm("คุณต้องการ โอดยอดเงิน " & Txt_Money.Text & "  บาท  จากสมุดบัญชี " & Comb_Book_Name1.Text & " ส่งไปยังสมุดบัญชี => " & Comb_Book_Name2.Text & "  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor

        ' The bill number is the Buddhist Era year, a dash and the row count plus one padded to
        ' seven digits. For example, 41 rows give the suffix "0000042".
        Sql = "select Count(LineID) from tb_Book_Bank"
        Dim H As Integer = cmd_excuteScalar() + 1
        ' The + is evaluated before &, so the year is added numerically before it is joined as
        ' text.
        Txt_Bills.Text = Date.Now.Year + 543 & "-" & H.ToString.PadLeft(7, "0")
        Sql = "select count (Bills) from tb_Book_Bank where Bills='" & Txt_Bills.Text & "'"
        ' If that bill number is already used, Max(LineID) plus one is used instead.
        If cmd_excuteScalar() > 0 Then
            Sql = "select Max(LineID) from tb_Book_Bank"
            Dim H2 As Integer = cmd_excuteScalar() + 1
            Txt_Bills.Text = Date.Now.Year + 543 & "-" & H2.ToString.PadLeft(7, "0")
        End If

        ' The insert is positional, so the parameter list must follow the table's column order.
        ' SqlClient binds the parameters by name, so the order of the AddWithValue calls below
        ' does not matter, for example M_Pay is added before M_RCV.
        Sql = "insert into tb_Book_Bank values(@Date,@FT_Date,@Bills,@Book_ID,@Book_Name,@Book_s,@Type,@Detail,@Qty,@M_RCV,@M_Pay,@T_M_RCV,@T_M_Pay,@M_Total_Next,@Shop_ID,@Remark,@EM_RCV,@EM_Pay,@Cus_id)"
        ' An empty setting selects Cn, otherwise Cn2. Both inserts make the same choice, and they
        ' and the bill number queries between them run in one transaction on that open connection.
        If Not connect() Then
            Exit Sub
        End If
        ' The transaction opens on the same connection that the setting selects for the commands
        ' below.
        Dim tran As SqlTransaction = If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2).BeginTransaction()
        Try
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Transaction = tran
        cmd.Parameters.Clear()
        ' Du1 is reused for the second row, so both rows carry the same date text.
        Dim Du1 As String = Format(DateTimePicker1.Value, "yyyy-MM-dd")
        cmd.Parameters.AddWithValue("Date", Du1)
        cmd.Parameters.AddWithValue("FT_Date", GetdateStart(DateTimePicker1.Value))
        cmd.Parameters.AddWithValue("Bills", Txt_Bills.Text)
        cmd.Parameters.AddWithValue("Book_ID", Txt_Book_ID1.Text)
        cmd.Parameters.AddWithValue("Book_Name", Comb_Book_Name1.Text)
        cmd.Parameters.AddWithValue("Book_s", Txt_Book_S1.Text)
        cmd.Parameters.AddWithValue("Type", "รายจ่าย")
        cmd.Parameters.AddWithValue("Detail", "โอนเงินออก ไปยัง => " & Comb_Book_Name2.Text)
        cmd.Parameters.AddWithValue("Qty", "1")
        ' The outgoing row puts the amount in M_Pay and T_M_Pay, zero in the receive columns and
        ' the negated amount in M_Total_Next. This lowers the source's sums by the amount.
        cmd.Parameters.AddWithValue("M_Pay", CDbl(Txt_Money.Text))
        cmd.Parameters.AddWithValue("M_RCV", "0")
        cmd.Parameters.AddWithValue("T_M_RCV", "0")
        cmd.Parameters.AddWithValue("T_M_Pay", CDbl(Txt_Money.Text))
        cmd.Parameters.AddWithValue("M_Total_Next", -CDbl(Txt_Money.Text))
        ' Shop_ID is read from the status label on the main form.
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        cmd.Parameters.AddWithValue("Remark", Combo_Remark.Text)
        cmd.Parameters.AddWithValue("EM_RCV", "-")
        cmd.Parameters.AddWithValue("EM_Pay", "-")
        cmd.Parameters.AddWithValue("Cus_id", "0")

        ' If either insert fails or throws, closing the connection rolls back the transaction, so
        ' the outgoing entry is not kept without the incoming one.
        If cmd.ExecuteNonQuery = 0 Then
            CloseConnect()
            msg_error("เพิ่มข้อมูลชุดบัญชีต้นทาง ไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        End If

        ' The incoming row gets its own bill number, computed again below.
        Txt_Bills.Text = ""

        Sql = "select Count(LineID) from tb_Book_Bank"
        ' Inside the transaction the count already includes the outgoing row. With 41 rows before
        ' the transfer, the first bill ends in 0000042 and this one in 0000043. These commands
        ' carry tran because SqlClient rejects a command on a connection with a pending local
        ' transaction unless its Transaction is set.
        Dim H3 As Integer = New SqlCommand(Sql, tran.Connection, tran).ExecuteScalar() + 1
        Txt_Bills.Text = Date.Now.Year + 543 & "-" & H3.ToString.PadLeft(7, "0")
        Sql = "select count (Bills) from tb_Book_Bank where Bills='" & Txt_Bills.Text & "'"
        If New SqlCommand(Sql, tran.Connection, tran).ExecuteScalar() > 0 Then
            Sql = "select Max(LineID) from tb_Book_Bank"
            Dim H4 As Integer = New SqlCommand(Sql, tran.Connection, tran).ExecuteScalar() + 1
            Txt_Bills.Text = Date.Now.Year + 543 & "-" & H4.ToString.PadLeft(7, "0")
        End If
        Sql = "insert into tb_Book_Bank values(@Date,@FT_Date,@Bills,@Book_ID,@Book_Name,@Book_s,@Type,@Detail,@Qty,@M_RCV,@M_Pay,@T_M_RCV,@T_M_Pay,@M_Total_Next,@Shop_ID,@Remark,@EM_RCV,@EM_Pay,@Cus_id)"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Transaction = tran
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Date", Du1)
        cmd.Parameters.AddWithValue("FT_Date", GetdateStart(DateTimePicker1.Value))
        cmd.Parameters.AddWithValue("Bills", Txt_Bills.Text)
        cmd.Parameters.AddWithValue("Book_ID", Txt_Book_ID2.Text)
        cmd.Parameters.AddWithValue("Book_Name", Comb_Book_Name2.Text)
        cmd.Parameters.AddWithValue("Book_s", Txt_Book_S2.Text)
        ' The incoming row mirrors the outgoing one. The amount goes in M_RCV, T_M_RCV and a
        ' positive M_Total_Next, so the destination's sums rise by the same amount.
        cmd.Parameters.AddWithValue("Type", "รายรับ")
        cmd.Parameters.AddWithValue("Detail", "โอนเงินเข้า จาก <= " & Comb_Book_Name1.Text)
        cmd.Parameters.AddWithValue("Qty", "1")
        cmd.Parameters.AddWithValue("M_RCV", CDbl(Txt_Money.Text))
        cmd.Parameters.AddWithValue("M_Pay", "0")
        cmd.Parameters.AddWithValue("T_M_Pay", "0")
        cmd.Parameters.AddWithValue("T_M_RCV", CDbl(Txt_Money.Text))
        cmd.Parameters.AddWithValue("M_Total_Next", CDbl(Txt_Money.Text))
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        cmd.Parameters.AddWithValue("Remark", Combo_Remark.Text)
        cmd.Parameters.AddWithValue("EM_RCV", "-")
        cmd.Parameters.AddWithValue("EM_Pay", "-")
        cmd.Parameters.AddWithValue("Cus_id", "0")

        If cmd.ExecuteNonQuery = 0 Then
            CloseConnect()
            msg_error("เพิ่มข้อมูลชุดบัญชีปลายทาง ไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        End If
        ' Commit is reached only after both inserts report an affected row.
        tran.Commit()
        Catch ex As Exception
            CloseConnect()
            ' The exception is rethrown after the connection is closed, so the success message and
            ' the reset below are skipped.
            Throw
        End Try

        msg_ok("บันทึกข้อมูลการโอนเงินสำเร็จ สำเร็จ", "สำเร็จ")
        ' A Token of "-" or "0" skips the notification. Any other value sends it.
        Sql = "select * from Tb_Program_Setting Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'"
        Dim Dt4 = cmd_excuteTeDataTable()
        Dim Token As String = Dt4.Rows(0).Item("Token")
        If Token = "-" Or Token = "0" Then
        Else
            ' This call must come before the reset, because Token_Line_Sen reads the book names
            ' and amount still shown on the form.
            Token_Line_Sen()
        End If

        ' The form is cleared to its starting values, although it closes right after.
        Comb_Book_Name1.Text = "-"
        Comb_Book_Name2.Text = "-"
        Lbl_RCV.Text = "-"
        Lbl_Pay.Text = "-"
        Lbl_Monney.Text = "-"
        Lbl_RCV2.Text = "-"
        Lbl_Pay2.Text = "-"
        Lbl_Monney2.Text = "-"
        Txt_Book_ID1.Text = ""
        Txt_Book_S1.Text = ""
        Txt_Book_ID2.Text = ""
        Txt_Book_S2.Text = ""
        Txt_Money.Text = "0.00"
        Combo_Remark.Text = "-"
        DateTimePicker1.Value = Today
        Txt_Bills.Text = ""

        ' frm_insert_Mouney is refreshed only while it is shown, so it lists the two new rows.
        If frm_insert_Mouney.Visible = True Then
            frm_insert_Mouney.Search_Data()
        End If

        If frm_insert_Mouney.Visible = True Then
            frm_insert_Mouney.Search_Data()
        End If
        Me.Close()
    End Sub

    Private Sub Txt_Money_Click(sender As Object, e As EventArgs) Handles Txt_Money.Click
        ' Selecting all the text on click lets a new amount replace the formatted one.
        Txt_Money.Focus()
        Txt_Money.SelectAll()
    End Sub

    Private Sub Txt_Money_Leave(sender As Object, e As EventArgs) Handles Txt_Money.Leave
        ' The value is reformatted with separators and two decimals, for example 1234.5 becomes
        ' "1,234.50". Text that is not a number is left as it is.
        Dim value As Double
        If Double.TryParse(Txt_Money.Text, value) Then
            Txt_Money.Text = value.ToString("#,##0.00")
        End If
    End Sub

    Private Sub Txt_Money_GotFocus(sender As Object, e As EventArgs) Handles Txt_Money.GotFocus
        ' Change_LANG_English runs each time the amount box gains focus, and Change_LANG_Thai each
        ' time the remark box does.
        Change_LANG_English()
    End Sub

    Private Sub Combo_Remark_GotFocus(sender As Object, e As EventArgs) Handles Combo_Remark.GotFocus
        Change_LANG_Thai()
    End Sub

    ''' <summary>
    ''' Sends a notification of the committed transfer with both books' new balances. It is called
    ''' only after commit, and a failure here does not affect the saved rows.
    ''' </summary>
    Private Sub Token_Line_Sen()
        Sql = "select * from Tb_Program_Setting Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "'"
        Dim Dt4 = cmd_excuteTeDataTable()
        Dim Token As String = Dt4.Rows(0).Item("Token")
        ' Only "-" is refused here, because the caller already skips a Token of "-" or "0".
        If Token = "-" Then
            msg_error("ยังไม่มีการสมัครรหัส Token Line !", "ผิดพลาด")
            Exit Sub
        End If
        Try
            ' These totals are taken by Book_Name after the commit, so they already include the
            ' transfer rows.
            Dim dt = executeSql("select sum(T_M_RCV)as Total_RCV,sum(T_M_Pay)as Total_Pay from tb_Book_Bank Where Book_Name ='" & Comb_Book_Name1.Text.Replace("'", "''") & "'")
            Dim RCV As Double = dt(0)("Total_RCV")
            Dim Pay As Double = dt(0)("Total_Pay")
            Dim total_money As Double = RCV - Pay

            Dim dt2 = executeSql("select sum(T_M_RCV)as Total_RCV,sum(T_M_Pay)as Total_Pay from tb_Book_Bank Where Book_Name ='" & Comb_Book_Name2.Text.Replace("'", "''") & "'")
            Dim RCV2 As Double = dt2(0)("Total_RCV")
            Dim Pay2 As Double = dt2(0)("Total_Pay")
            Dim total_money2 As Double = RCV2 - Pay2

            Dim request As HttpWebRequest = HttpWebRequest.Create(My.Settings.Line_Notify_Url)
            ' The body is a single form field named message. Formatting with "{0}" returns the
            ' string unchanged.
            Dim str As String = String.Format("{0}", "message=ผู้ส่ง> " & Frm_main.Lbl_User_Ful_Name.Text & " มีการโอนยอดเงินระหว่างบัญชี จากสมุดบัญชี> " & Comb_Book_Name1.Text & " ไปยังสมุดบัญชี> " & Comb_Book_Name2.Text & " ยอดเงินโอน> " & Txt_Money.Text & " บาท   ยอดเงิน" & Comb_Book_Name1.Text & "คงเหลือ> " & total_money.ToString("#,##0.00") & " บาท  ยอดเงิน" & Comb_Book_Name2.Text & "คงเหลือ> " & total_money2.ToString("#,##0.00") & " บาท")
            ' The text is sent as UTF-8 bytes, and ContentLength is set from the byte count, not
            ' the character count.
            Dim byte1 As Byte() = System.Text.Encoding.UTF8.GetBytes(str)
            request.Method = "POST"
            request.ContentType = "application/x-www-form-urlencoded"
            request.ContentLength = byte1.Length
            ' The shop's Token is sent as a bearer credential in the Authorization header.
            Dim we As String = "Bearer " & Token
            request.Headers.Add("Authorization", we)
            Using requestStream As Stream = request.GetRequestStream()
                requestStream.Write(byte1, 0, byte1.Length)
            End Using
            ' The response body is read and then discarded. An HTTP error status makes GetResponse
            ' throw a WebException, which the Catch below handles.
            Using response As WebResponse = request.GetResponse()
                Dim stream2 As Stream = response.GetResponseStream()
                Using reader As StreamReader = New StreamReader(stream2)
                    Dim frame As String = reader.ReadToEnd()
                End Using
            End Using
        Catch ex As Exception
            ' Errors are shown and not rethrown, since the transfer has already been committed.
            Cursor.Current = Cursors.Default
            msg_error("เกิดความผิดพลาดในการส่งข้อมูลทางไลน์ ! " & ex.Message, "ผิดพลาด")
        End Try
    End Sub
End Class
