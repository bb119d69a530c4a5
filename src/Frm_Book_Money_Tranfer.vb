''' <summary>
''' Moves an amount from a source book to a chosen destination book. It writes one payment row and
''' one receipt row to tb_Book_ACC, in one transaction.
''' </summary>
Public Class frm_Book_Money_Tranfer
    ''' <summary>
    ''' Holds the amount parsed when the amount box loses focus. The save path reads the text box
    ''' again with CDbl, not this field.
    ''' </summary>
    Dim MoneyOnl As Double = 0
    Private Sub frm_Book_Money_Tranfer_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' The shop picker reloads its grid before it opens as a modal dialog, so it lists current data
    ''' each time.
    ''' </summary>
    Private Sub Btn_Select_Shop_Click(sender As Object, e As EventArgs) Handles Btn_Select_Shop.Click
        With frm_Select_Shop
            .Get_Data_To_GridView1()
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' The book picker runs its search before it opens modally, so it lists current data each time.
    ''' </summary>
    Private Sub Btn_Select_Book_Click(sender As Object, e As EventArgs) Handles Btn_Select_Book.Click
        With frm_Select_Book
            .Search_Data()
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Text that is not numeric keeps the focus, with all of it selected so the user can retype.
    ''' Numeric text is rewritten with group separators and two decimals, so 1234.5 becomes
    ''' 1,234.50.
    ''' </summary>
    Private Sub Txt_MoneyOnl_Leave(sender As Object, e As EventArgs) Handles Txt_MoneyOnl.Leave
        If Not IsNumeric(Txt_MoneyOnl.Text) Then
            Txt_MoneyOnl.Focus()
            Txt_MoneyOnl.SelectAll()
            Call M_cd.msg_confirm("กรุณากรอกข้อมูลเป็นตัวเลข !", "แจ้งเตือน")
        Else

            MoneyOnl = CDbl(Txt_MoneyOnl.Text)
            Txt_MoneyOnl.Text = MoneyOnl.ToString("#,##0.00")

        End If
    End Sub

    ''' <summary>
    ''' Enter is marked handled so it is not processed further. Moving the focus to Save raises
    ''' Leave on the amount box, which validates and formats the amount before the user clicks.
    ''' </summary>
    Private Sub Txt_MoneyOnl_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_MoneyOnl.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            e.Handled = True
            Btn_Save.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Holds the Number written to each inserted row. genarate_Grp_Prd_ID overwrites it and it
    ''' keeps its value between calls.
    ''' </summary>
    Dim Bill_ID As String
    ''' <summary>
    ''' The transaction of the two inserts while it is open; the numbering between them reads
    ''' through it, as M_cd's helpers cannot join it.
    ''' </summary>
    Dim tran As SqlClient.SqlTransaction = Nothing
    ''' <summary>
    ''' Builds the next Number as the server's yyMMdd, a dash and a six-digit counter. The counter
    ''' is the largest suffix after the dash in any row, plus one, and does not restart each day.
    ''' For example, a top suffix of 000041 gives today's yyMMdd followed by -000042. While tran is
    ''' set, every query runs inside it, so the uncommitted payment row counts.
    ''' </summary>
    Friend Sub genarate_Grp_Prd_ID()
        M_cd.Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd')as YMD"
        Dim dt As New DataTable
        ' A command on a connection with a pending local transaction must carry that transaction
        ' or SqlClient throws. So an open transaction is used directly here instead of the M_cd
        ' helper.
        If tran Is Nothing Then dt = M_cd.cmd_excuteTeDataTable Else Call New SqlClient.SqlDataAdapter(New SqlClient.SqlCommand(M_cd.Sql, tran.Connection, tran)).Fill(dt)
        Dim YMD As String = dt.Rows(0).Item("YMD")
        Try
            M_cd.Sql = "select count(LineID) from tb_Book_ACC"
            ' An empty table skips the max lookup and starts at 000001.
            If If(tran Is Nothing, M_cd.cmd_excuteScalar, New SqlClient.SqlCommand(M_cd.Sql, tran.Connection, tran).ExecuteScalar) > 0 Then
                ' The suffix is text, so it sorts as a string. The highest string is the highest
                ' number only while all suffixes have the same padded width.
                M_cd.Sql = "select Top(1) SUBSTRING(Number,CHARINDEX('-',Number)+1,10)as Maxid from tb_Book_ACC Order by Maxid DESC"
                ' A suffix that is not numeric makes CInt throw. The Catch below then reports it,
                ' and Bill_ID is not changed.
                Dim Runid As Integer = CInt(If(tran Is Nothing, M_cd.cmd_excuteScalar, New SqlClient.SqlCommand(M_cd.Sql, tran.Connection, tran).ExecuteScalar))
                Dim ID_Now As Integer = Runid + 1
                ' Pads to six digits, e.g. 42 becomes 000042. From 1000000 on, the suffix is seven
                ' digits wide.
                Bill_ID = YMD & "-" & ID_Now.ToString().PadLeft(6, "0"c)
            Else
                Bill_ID = YMD & "-" & "000001"
            End If
        Catch ex As Exception
            ' After this message Bill_ID still holds whatever it held before, which is Nothing on
            ' the first call.
            Call M_cd.msg_confirm("ระบบรันหมายเลขผิดพลาด  ! รูปแบบตัวอย่าง ( 210601-000000 ) " + ex.Message, "แจ้งเตือน")
        End Try

    End Sub
    ''' <summary>
    ''' Runs the checks in order: destination shop, destination book, a numeric amount, a positive
    ''' amount, sufficient balance, then the user's confirmation. Any failed check exits before a
    ''' number is generated or a connection opened.
    ''' </summary>
    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click

        'ตรวจสอบว่า ถ้าไม่ได้ เลือกร้าน แจ้งเตือน
        If Txt_ShopName2.Text = "" Then
            Call M_cd.msg_confirm("กรุณาระบุข้อมูลปลายทาง !", "แจ้งเตือน")
            Exit Sub

        End If
        'ตรวจสอบว่า ถ้าไม่ได้ เลือกบัญชี  แจ้งเตือน
        If Txt_BookName2.Text = "" Then
            Call M_cd.msg_confirm("กรุณาระบุข้อมูลปลายทาง !", "แจ้งเตือน")
            Exit Sub

        End If

        ''ตรวจสอบข้อมูลเป็นตัวเลขหรือไม่
        If Not IsNumeric(Txt_MoneyOnl.Text) Then
            Txt_MoneyOnl.Focus()
            Txt_MoneyOnl.SelectAll()
            Call M_cd.msg_confirm("กรุณากรอกข้อมูลเป็นตัวเลข !", "แจ้งเตือน")
            Exit Sub
        End If

        'ตรวจสอบยอดคงเหลือ เพื่อโอนยอดเงิน 
        Dim balance_book_1 As Double = CDbl(Txt_Money_Balanc1.Text), OnlTran As Double = CDbl(Txt_MoneyOnl.Text)
        ' Zero and negative amounts are refused.
        If OnlTran <= 0 Then
            Txt_MoneyOnl.Focus()
            Txt_MoneyOnl.SelectAll()
            Call M_cd.msg_confirm("กรุณากรอกจำนวนเงินมากกว่า 0 !", "แจ้งเตือน")
            Exit Sub
        End If
        ' Moving the whole balance is allowed; an amount above the balance is refused.
        If OnlTran > balance_book_1 Then
            Call M_cd.msg_confirm("ยอดเงินไม่เพียงพอ !", "แจ้งเตือน")
            Exit Sub
        End If

        'ยืนยันการบันทึก
        If M_cd.confirm("คุณต้องการโอนยอด ( " & OnlTran.ToString("#,##0.00") & " ) ! " & vbNewLine & vbNewLine & " จากชื่อสมุดบัญชี ( " & Txt_BookName1.Text & ") ไปยัง => ( " & Txt_BookName2.Text & " ) ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
            Exit Sub
        End If
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' This number, taken before any transaction, goes on the payment row. Insert_Data_Pay
        ' numbers again inside the transaction for the receipt, which then reads the payment row
        ' and takes the next value: -000042, then -000043.
        Call genarate_Grp_Prd_ID() 'เรียก ระบบ runid มา 1 ชุดเช่น 210601-000005
        Try
            Call Insert_Data_Pay()
        Finally
            ' Closing the connection rolls back a transaction that Insert_Data_RCV did not commit.
            M_cd.CloseConnect()
            ' Clearing tran makes later numbering calls use the M_cd helpers again instead of a
            ' finished transaction.
            tran = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Writes the payment row for the source book, then hands over to the receipt insert. Both
    ''' run in the transaction begun here.
    ''' </summary>
    Private Sub Insert_Data_Pay()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        M_cd.connect()
        ' The transaction must start on the same connection that the commands below use. Both
        ' places therefore make the same Cn or Cn2 choice from the same setting.
        tran = If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2).BeginTransaction()
        M_cd.Sql = "insert into tb_Book_ACC (Date,FT_Date,Number,Book_Acc,Type_M,Detail,Qty,Money_RCV,Money_Pay,Remark,EM_RCV,EM_Pay,Remark_Bil,Cus_id,Group_Detail,Book_Number,Shop_ID,Price_Vat,Price_Vat_N,Type_Vat,Vat_Persen,Chk_Vat_N,Vat_N_Persen,Unit,Username,Bill_Status) values (@Date,@FT_Date,@Number,@Book_Acc,@Type_M,@Detail,@Qty,@Money_RCV,@Money_Pay,@Remark,@EM_RCV,@EM_Pay,@Remark_Bil,@Cus_id,@Group_Detail,@Book_Number,@Shop_ID,@Price_Vat,@Price_Vat_N,@Type_Vat,@Vat_Persen,@Chk_Vat_N,@Vat_N_Persen,@Unit,@Username,@Bill_Status)"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        ' Enlists the insert in the open transaction. Without this, SqlClient refuses to execute
        ' the command on that connection.
        M_cd.cmd.Transaction = tran

        M_cd.cmd.Parameters.Clear()
        ' Date and FT_Date both come from the same picker value.
        M_cd.cmd.Parameters.AddWithValue("Date", M_gn.GetdateStart_EN(DateTimePicker1.Value)).ToString
        M_cd.cmd.Parameters.AddWithValue("FT_Date", M_gn.GetdateStart_EN(DateTimePicker1.Value)).ToString
        M_cd.cmd.Parameters.AddWithValue("Number", Bill_ID)
        M_cd.cmd.Parameters.AddWithValue("Book_Acc", Txt_BookName1.Text)
        M_cd.cmd.Parameters.AddWithValue("Type_M", "รายจ่าย")
        M_cd.cmd.Parameters.AddWithValue("Detail", Txt_BookName1.Text & " => " & Txt_BookName2.Text)
        M_cd.cmd.Parameters.AddWithValue("Qty", 1)
        M_cd.cmd.Parameters.AddWithValue("Unit", "ครั้ง")
        M_cd.cmd.Parameters.AddWithValue("Money_RCV", 0)
        ' The payment row carries the amount in Money_Pay and zero in Money_RCV. The receipt row
        ' mirrors this.
        M_cd.cmd.Parameters.AddWithValue("Money_Pay", CDbl(Txt_MoneyOnl.Text))
        M_cd.cmd.Parameters.AddWithValue("Price_Vat", 0)
        M_cd.cmd.Parameters.AddWithValue("Price_Vat_N", 0)
        M_cd.cmd.Parameters.AddWithValue("Type_Vat", "No vat")
        M_cd.cmd.Parameters.AddWithValue("Vat_Persen", 7)
        M_cd.cmd.Parameters.AddWithValue("Chk_Vat_N", "0")
        M_cd.cmd.Parameters.AddWithValue("Vat_N_Persen", 0)
        M_cd.cmd.Parameters.AddWithValue("Remark", Txt_Remark1.Text)
        M_cd.cmd.Parameters.AddWithValue("EM_RCV", "-")
        M_cd.cmd.Parameters.AddWithValue("EM_Pay", "-")
        M_cd.cmd.Parameters.AddWithValue("Remark_Bil", "-")
        M_cd.cmd.Parameters.AddWithValue("Cus_id", "0")
        M_cd.cmd.Parameters.AddWithValue("Group_Detail", "โอนยอด")
        M_cd.cmd.Parameters.AddWithValue("Book_Number", Lbl_Book_ID1.Text)
        M_cd.cmd.Parameters.AddWithValue("Shop_ID", Lbl_Shop_ID1.Text)
        M_cd.cmd.Parameters.AddWithValue("Username", Frm_main.Lbl_Username.Text)
        M_cd.cmd.Parameters.AddWithValue("Bill_Status", "Payment")

        ' A zero row count returns before the receipt insert and the commit. The uncommitted
        ' payment row then ends with the connection that Btn_Save_Click closes.
        If M_cd.cmd.ExecuteNonQuery = 0 Then
            Call M_cd.msg_error("โอนออกไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        End If

        'เมื่อบันทึกเสร็จแล้ว
        Call genarate_Grp_Prd_ID() 'เรียก ระบบ runid มา 1 ชุดเช่น 210601-000005
        Call Insert_Data_RCV()


    End Sub
    ''' <summary>
    ''' Writes the mirror receipt row for the destination book on the same transaction. The commit
    ''' here is the only one, so both rows become visible together or not at all.
    ''' </summary>
    Private Sub Insert_Data_RCV()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        M_cd.connect()
        M_cd.Sql = "insert into tb_Book_ACC (Date,FT_Date,Number,Book_Acc,Type_M,Detail,Qty,Money_RCV,Money_Pay,Remark,EM_RCV,EM_Pay,Remark_Bil,Cus_id,Group_Detail,Book_Number,Shop_ID,Price_Vat,Price_Vat_N,Type_Vat,Vat_Persen,Chk_Vat_N,Vat_N_Persen,Unit,Username,Bill_Status) values (@Date,@FT_Date,@Number,@Book_Acc,@Type_M,@Detail,@Qty,@Money_RCV,@Money_Pay,@Remark,@EM_RCV,@EM_Pay,@Remark_Bil,@Cus_id,@Group_Detail,@Book_Number,@Shop_ID,@Price_Vat,@Price_Vat_N,@Type_Vat,@Vat_Persen,@Chk_Vat_N,@Vat_N_Persen,@Unit,@Username,@Bill_Status)"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Transaction = tran

        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("Date", M_gn.GetdateStart_EN(DateTimePicker1.Value)).ToString
        M_cd.cmd.Parameters.AddWithValue("FT_Date", M_gn.GetdateStart_EN(DateTimePicker1.Value)).ToString
        M_cd.cmd.Parameters.AddWithValue("Number", Bill_ID)
        M_cd.cmd.Parameters.AddWithValue("Book_Acc", Txt_BookName2.Text)
        M_cd.cmd.Parameters.AddWithValue("Type_M", "รายรับ")
        ' The arrow points the other way from the payment row's Detail, so each row reads from its
        ' own book's side.
        M_cd.cmd.Parameters.AddWithValue("Detail", Txt_BookName2.Text & " <= " & Txt_BookName1.Text)
        M_cd.cmd.Parameters.AddWithValue("Qty", 1)
        M_cd.cmd.Parameters.AddWithValue("Unit", "ครั้ง")
        M_cd.cmd.Parameters.AddWithValue("Money_RCV", CDbl(Txt_MoneyOnl.Text))
        M_cd.cmd.Parameters.AddWithValue("Money_Pay", 0)
        M_cd.cmd.Parameters.AddWithValue("Price_Vat", 0)
        M_cd.cmd.Parameters.AddWithValue("Price_Vat_N", 0)
        M_cd.cmd.Parameters.AddWithValue("Type_Vat", "No vat")
        M_cd.cmd.Parameters.AddWithValue("Vat_Persen", 7)
        M_cd.cmd.Parameters.AddWithValue("Chk_Vat_N", "0")
        M_cd.cmd.Parameters.AddWithValue("Vat_N_Persen", 0)
        M_cd.cmd.Parameters.AddWithValue("Remark", Txt_Remark2.Text)
        M_cd.cmd.Parameters.AddWithValue("EM_RCV", "-")
        M_cd.cmd.Parameters.AddWithValue("EM_Pay", "-")
        M_cd.cmd.Parameters.AddWithValue("Remark_Bil", "-")
        M_cd.cmd.Parameters.AddWithValue("Cus_id", "0")
        M_cd.cmd.Parameters.AddWithValue("Group_Detail", "โอนยอด")
        M_cd.cmd.Parameters.AddWithValue("Book_Number", Lbl_Book_ID2.Text)
        M_cd.cmd.Parameters.AddWithValue("Shop_ID", Lbl_Shop_ID2.Text)
        M_cd.cmd.Parameters.AddWithValue("Username", Frm_main.Lbl_Username.Text)
        M_cd.cmd.Parameters.AddWithValue("Bill_Status", "Receipt")

        ' On a zero row count nothing is committed, and both rows are dropped together.
        If M_cd.cmd.ExecuteNonQuery = 0 Then
            Call M_cd.msg_error("รับโอนไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        End If
        ' Commits only after both inserts have each affected a row.
        tran.Commit()

        'เมื่อบันทึกเสร็จแล้ว
        If frm_Book_List.Visible Then
            frm_Book_List.Search_Data()
        End If
        Call M_cd.msg_ok("ดำเนินการโอนยอดเงิน สำเร็จ", "สำเร็จ")
        ' The form closes only after a commit. On any earlier exit it stays open with the user's
        ' inputs.
        Me.Close()


    End Sub
End Class
