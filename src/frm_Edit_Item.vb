''' <summary>
''' A form for editing one existing entry in tb_Book_Bank. The row is found by the bill number in
''' Lbl_ID together with the entry's original detail text in Lbl_Detail, so both labels must be
''' filled before Btn_Edit is pressed. Editing runs in order: validate quantity and price, check the
''' book name exists, ask for confirmation, then run one parameterized UPDATE. The totals it writes
''' are derived from the entry type shown in Lbl_Type. On success the list on frm_insert_Mouney is
''' refreshed and the form resets its fields and closes.
''' </summary>
Public Class frm_Edit_Item
    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        Clear_Texbox()
        Me.Close()
    End Sub
 
    Private Sub Btn_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Edit.Click

        If Not IsNumeric(Txt_Qty.Text) Or Txt_Qty.Text = "" Or Txt_Qty.Text = "0" Then
            Txt_Qty.Focus()
            Txt_Qty.SelectAll()
            Call msg_confirm("กรุณากรอกข้อมูลจำนวนให้ถูกต้อง หรือเป็นตัวเลขเท่านั้น ! ", "แจ้งเตือน")
            Exit Sub
        End If

        ' OrElse short-circuits, so CDbl only runs on text that already passed IsNumeric. A value
        ' such as "0.00", the reset default, is rejected here.
        If Not IsNumeric(Txt_Money.Text) OrElse Txt_Money.Text = "" OrElse CDbl(Txt_Money.Text) = 0 Then
            Txt_Money.Focus()
            Txt_Money.SelectAll()
            Call msg_confirm("กรุณากรอกข้อมูลราคาให้ถูกต้อง หรือเป็นตัวเลขเท่านั้น ! ", "แจ้งเตือน")
            Exit Sub
        End If


        ' The book name must already appear in at least one tb_Book_Bank row. Single quotes are
        ' doubled so a name containing an apostrophe stays inside the SQL literal.
        Sql = "select count (Book_Name) from tb_Book_Bank where Book_Name='" & Replace(Comb_Book_Name.Text, "'", "''") & "'"
        If cmd_excuteScalar() = 0 Then
            Comb_Book_Name.Focus()
            Comb_Book_Name.SelectAll()
            Call msg_confirm("กรุณาเลือกชื่อสมุดบัญชีให้ถูกต้อง ! ", "แจ้งเตือน")
            Exit Sub
        End If

        If confirm("คุณต้องการ แก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub


        ' The WHERE clause matches on the old detail, not the new one, because Detail itself may
        ' be changed by this update.
        Sql = "Update tb_Book_Bank Set Book_Name=@Book_Name,Qty=@Qty,Detail=@Detail,M_RCV=@M_RCV,M_Pay=@M_Pay,T_M_RCV=@T_M_RCV,T_M_Pay=@T_M_Pay,M_Total_Next=@M_Total_Next,Remark=@Remark where Bills=@Bills AND Detail=@Old_Detail"

        ' An empty setting selects the Cn connection; any other value selects Cn2.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Book_Name", Comb_Book_Name.Text)
        ' For the expense type, quantity 2 at price 150 gives T_M_Pay 300 and M_Total_Next -300.
        ' The receipt columns are set to "0".
        If Lbl_Type.Text = "รายจ่าย" Then
            cmd.Parameters.AddWithValue("Type", "รายจ่าย")
            cmd.Parameters.AddWithValue("Qty", CDbl(Txt_Qty.Text))
            cmd.Parameters.AddWithValue("M_Pay", CDbl(Txt_Money.Text))
            Dim T_M_Pay = CDbl(Txt_Qty.Text) * CDbl(Txt_Money.Text)
            cmd.Parameters.AddWithValue("T_M_Pay", T_M_Pay)
            cmd.Parameters.AddWithValue("M_Total_Next", -T_M_Pay)
            cmd.Parameters.AddWithValue("M_RCV", "0")
            cmd.Parameters.AddWithValue("T_M_RCV", "0")
        Else
            cmd.Parameters.AddWithValue("Qty", CDbl(Txt_Qty.Text))
            cmd.Parameters.AddWithValue("M_RCV", CDbl(Txt_Money.Text))
            cmd.Parameters.AddWithValue("T_M_RCV", CDbl(Txt_Qty.Text) * CDbl(Txt_Money.Text))
            cmd.Parameters.AddWithValue("M_Total_Next", CDbl(Txt_Qty.Text) * CDbl(Txt_Money.Text))
            cmd.Parameters.AddWithValue("M_Pay", "0")
            cmd.Parameters.AddWithValue("T_M_Pay", "0")
        End If

        cmd.Parameters.AddWithValue("Detail", Combo_Detail.Text)
        cmd.Parameters.AddWithValue("Remark", Txt_Remark.Text)
        cmd.Parameters.AddWithValue("Bills", Lbl_ID.Text)
        cmd.Parameters.AddWithValue("Old_Detail", Lbl_Detail.Text)

        ' Zero affected rows means no row matched both the bill number and the old detail, so the
        ' form stays open.
        Dim affect As Integer = cmd.ExecuteNonQuery()
        If affect = 0 Then
            Call msg_error("แก้ไขข้อมูล ไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        Else
            frm_insert_Mouney.Search_Data()
            Call msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
        End If

        Clear_Texbox()
        Me.Close()

    End Sub


    ''' <summary>
    ''' Restores the display defaults. Lbl_Detail and Combo_Detail are not reset.
    ''' </summary>
    Private Sub Clear_Texbox()
        Lbl_ID.Text = "-"
        Lbl_Type.Text = "-"
        Comb_Book_Name.Text = "-"
        Txt_Qty.Text = "1"
        Txt_Money.Text = "0.00"
        Txt_Remark.Text = "-"
    End Sub

    ''' <summary>
    ''' Reads the current Lbl_Type, so it must run after that label is set: red for the expense
    ''' type, green for anything else.
    ''' </summary>
    Friend Sub Color_Texbox()
        If Lbl_Type.Text = "รายจ่าย" Then
            Lbl_ID.ForeColor = Color.Red
            Lbl_Type.ForeColor = Color.Red
            Comb_Book_Name.ForeColor = Color.Red
            Txt_Qty.ForeColor = Color.Red
            Txt_Money.ForeColor = Color.Red
            Txt_Remark.ForeColor = Color.Red
        Else
            Lbl_ID.ForeColor = Color.Green
            Lbl_Type.ForeColor = Color.Green
            Comb_Book_Name.ForeColor = Color.Green
            Txt_Qty.ForeColor = Color.Green
            Txt_Money.ForeColor = Color.Green
            Txt_Remark.ForeColor = Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Selects the whole text so that typing replaces it.
    ''' </summary>
    Private Sub Txt_Qty_Click(sender As Object, e As EventArgs) Handles Txt_Qty.Click
        Txt_Qty.SelectAll()
        Call Change_LANG_English()
    End Sub

    Private Sub Txt_Money_Click(sender As Object, e As EventArgs) Handles Txt_Money.Click
        Txt_Money.SelectAll()
        Call Change_LANG_English()
    End Sub

    ''' <summary>
    ''' Reformats with thousands separators, e.g. 1500 becomes "1,500.00". Text that CDbl cannot
    ''' convert shows an error and is left unchanged.
    ''' </summary>
    Private Sub Txt_Money_Leave(sender As Object, e As EventArgs) Handles Txt_Money.Leave
        Try
            Txt_Money.Text = CDbl(Txt_Money.Text).ToString("#,##0.00")
        Catch ex As Exception
            Call msg_error("ข้อมูลไม่ถูกต้อง !", "ผิดพลาด")
            Exit Sub
        End Try
    End Sub

End Class
