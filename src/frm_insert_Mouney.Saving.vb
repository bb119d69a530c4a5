' Records income or expense entries into tb_Book_Bank, grouping every line under one bill number.
' The setup routine picks income or expense mode from the current user's Chk_13 and Chk_14 flags.
' Lbl_Color then recolours the entry controls for that mode, and every later step reads the mode
' back from Lbl_Type's text. Saving validates the form and asks for confirmation;
' Insert_into_Money then deletes any rows already stored under the bill and inserts one row per
' ListView2 line inside a transaction, before printing, optionally notifying, clearing the form
' and drawing the next bill number. Every query goes through the shared Sql field and uses Cn or
' Cn2, chosen by the same setting each time.
Partial Public Class frm_insert_Mouney
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Prepares the form with a fresh bill number, the mode label, the combo lists and the button
    ''' states. Lbl_Type is first set from Btn_RCV_M's state, but the permission check below usually
    ''' overwrites it, so the later assignment decides the mode.
    ''' </summary>
    Private Sub frm_Menagement_Money_Load(sender As Object, e As EventArgs)
        Cursor.Current = Cursors.WaitCursor
        genarate_Grp_Prd_ID()
        If Btn_RCV_M.Enabled = True Then
            Lbl_Type.Text = "รายจ่าย"
        Else
            Lbl_Type.Text = "รายรับ"
        End If

        GetData_To_Combobox()

        Combo_Type.Items.Clear()
        Combo_Type.Items.Add("ทั้งหมด")
        Combo_Type.Items.Add("รายรับ")
        Combo_Type.Items.Add("รายจ่าย")
        Combo_Type.Items.Add("ผลรวมรายการ")

        Lbl_Color()

        Color_Lisview()

        ' Each list of past receiver and payer names holds the distinct values already stored in
        ' tb_Book_Bank, loaded by the helper from the query just placed in Sql.
        Sql = "select EM_RCV from tb_Book_Bank Group By EM_RCV Order By EM_RCV ASC"
        cmd_excuteComboBoxAndListBox(Combo_EM_RCV)
        Sql = "select EM_Pay from tb_Book_Bank Group By EM_Pay Order By EM_Pay ASC"
        cmd_excuteComboBoxAndListBox(Combo_EM_Pay)

        ' Reads the current user's two flags by the username shown on the main form; Rows(0)
        ' assumes the account row exists, so an unknown username throws here.
        Sql = "select Chk_13,Chk_14 from tb_User_Account where Username='" & Frm_main.StatusLabel_Username.Text & "'"

        Dim Tbl_Chk_Manu As DataTable

        Tbl_Chk_Manu = cmd_excuteTeDataTable()
        Dim Chk_13, Chk_14 As Integer
        Chk_13 = Tbl_Chk_Manu.Rows(0)("Chk_13")
        Chk_14 = Tbl_Chk_Manu.Rows(0)("Chk_14")
        ' Chk_13 is tested first, so a value of 1 selects income mode whatever Chk_14 holds.
        ' Chk_14 alone selects expense mode, and both at 0 disables both mode buttons and saving.
        ' Any other pair of values matches no branch and leaves the buttons as they were.
        If Chk_13 = 1 Then
            Btn_RCV_M.Enabled = False
            Btn_Pay_M.Enabled = True
            Btn_Save.Enabled = True
            Lbl_Type.Text = "รายรับ"
            Call Lbl_Color()
        ElseIf Chk_14 = 1 Then
            Btn_RCV_M.Enabled = True
            Btn_Pay_M.Enabled = False
            Btn_Save.Enabled = True
            Lbl_Type.Text = "รายจ่าย"
            Call Lbl_Color()
        ElseIf Chk_13 = 1 And Chk_14 = 1 Then
            Btn_RCV_M.Enabled = False
            Btn_Pay_M.Enabled = True
            Btn_Save.Enabled = True
            Lbl_Type.Text = "รายรับ"
            Call Lbl_Color()
        ElseIf Chk_13 = 0 And Chk_14 = 0 Then
            Btn_RCV_M.Enabled = False
            Btn_Pay_M.Enabled = False
            Btn_Save.Enabled = False
            Lbl_Type.Text = "รายรับ"
            Call Lbl_Color()
        End If
        ' Starts with the panel expanded to 377 pixels, with the up button shown and the down
        ' button hidden.
        Btn_Dow.Visible = False
        Btn_UP.Visible = True
        PanelControl1.Height = 377
    End Sub

    ''' <summary>
    ''' Applies the colour scheme for the current mode, red for the expense text and green for the
    ''' income text, including the save button's caption. Any other label text leaves the colours
    ''' unchanged.
    ''' </summary>
    Private Sub Lbl_Color()
        If Lbl_Type.Text = "รายจ่าย" Then
            GroupControl2.Text = "กรอกข้อมูล รายจ่าย"
            LabelControl1.ForeColor = Color.Red
            LabelControl2.ForeColor = Color.Red
            LabelControl3.ForeColor = Color.Red
            LabelControl4.ForeColor = Color.Red
            LabelControl5.ForeColor = Color.Red
            LabelControl6.ForeColor = Color.Red
            Lbl_Type.ForeColor = Color.Red
            Lbl_Book_ID.ForeColor = Color.Red
            Lbl_Book_s.ForeColor = Color.Red
            Txt_Money.ForeColor = Color.Red
            Txt_Qty.ForeColor = Color.Red
            Txt_Total_Monney.ForeColor = Color.Red
            Txt_Total_Qty.ForeColor = Color.Red
            Btn_Save.Text = "บันทึก รายจ่าย"
            Btn_Save.ForeColor = Color.Red
            Btn_OK.ForeColor = Color.Red
            Btn_Print_Preview.ForeColor = Color.Red

        ElseIf Lbl_Type.Text = "รายรับ" Then
            GroupControl2.Text = "กรอกข้อมูล รายรับ"
            LabelControl1.ForeColor = Color.Green
            LabelControl2.ForeColor = Color.Green
            LabelControl3.ForeColor = Color.Green
            LabelControl4.ForeColor = Color.Green
            LabelControl5.ForeColor = Color.Green
            LabelControl6.ForeColor = Color.Green
            Lbl_Book_ID.ForeColor = Color.Green
            Lbl_Book_s.ForeColor = Color.Green
            Lbl_Type.ForeColor = Color.Green
            Txt_Money.ForeColor = Color.Green
            Txt_Qty.ForeColor = Color.Green
            Txt_Total_Qty.ForeColor = Color.Green
            Txt_Total_Monney.ForeColor = Color.Green
            Btn_Save.Text = "บันทึก รายรับ"
            Btn_Save.ForeColor = Color.Green
            Btn_OK.ForeColor = Color.Green
            Btn_Print_Preview.ForeColor = Color.Green
        End If

        ' Runs whichever branch matched, so each recolour also reloads the combo data.
        GetData_To_Combobox()

    End Sub

    ''' <summary>
    ''' Validates and confirms before writing. A book name is required, with blank or "-" counting
    ''' as missing, and ListView2 must hold at least one line; an empty remark is replaced by "-".
    ''' </summary>
    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click
        If Combo_BK_Name.Text = "" Or Combo_BK_Name.Text = "-" Then
            msg_error("กรุณกรอกข้อมูล  ชื้อสมุดบัญชี !", "ผิดพลาด")
            Combo_BK_Name.Focus()
            Combo_BK_Name.SelectAll()
            Exit Sub
        ElseIf ListView2.Items.Count < 1 Then
            msg_confirm("กรุณกรอกข้อมูล  รายการ หรือ รายละเอียด !", "แจ้งเตือน")
            Combo_Detail.Focus()
            Combo_Detail.SelectAll()
            Exit Sub
        End If

        If Not Combo_Remark.Text = "" Then

        Else
            Combo_Remark.Text = "-"
        End If

        connect()

        ' Counts rows already stored under the current bill number. A hit only changes the
        ' confirmation wording, since Insert_into_Money deletes and reinserts in both cases.
        Sql = "select count (Bills) from tb_Book_Bank where Bills=@Bills"

        ' An empty setting selects Cn, otherwise Cn2; the same test is repeated before every
        ' command in this file.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.AddWithValue("@Bills", Txt_Bills.Text)

        If CInt(cmd.ExecuteScalar()) > 0 Then
            Dim result = confirm("ข้อมูลในรายการนี้เคยมีการบันทึกใว้แล้วก่อนหน้า คุณต้องการ บันทึกเพื่อปรับปรุงอัพเดทข้อมูล  " & Lbl_Type.Text & "  ใช่หรือไม่ ?", "ยืนยัน")
            ' Any answer other than vbNo goes ahead with the save.
            If result = vbNo Then
                Exit Sub
            Else
                Call Insert_into_Money()
            End If
        Else
            Dim result = confirm("คุณต้องการ บันทึกข้อมูล  " & Lbl_Type.Text & "  ใช่หรือไม่ ?", "ยืนยัน")
            If result = vbNo Then
                Exit Sub
            Else
                Call Insert_into_Money()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Replaces all rows for Txt_Bills with ListView2's lines in one transaction. Columns 1, 2, 3
    ''' and 5 of each line supply the detail, quantity, unit amount and remark.
    ''' </summary>
    Private Sub Insert_into_Money()

        Cursor.Current = Cursors.WaitCursor

        connect()

        ' The transaction starts on whichever connection the setting selects. Every command below
        ' is built on that same connection and given Trans, because SqlClient refuses to run a
        ' command without it while a local transaction is open.
        Dim Trans As SqlClient.SqlTransaction
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            Trans = Cn.BeginTransaction()
        Else
            Trans = Cn2.BeginTransaction()
        End If
        Try

        Sql = "delete from tb_Book_Bank where Bills=@Bills"

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.AddWithValue("@Bills", Txt_Bills.Text)
        cmd.Transaction = Trans

        ' Zero deleted rows is normal for a new bill and is ignored.
        If cmd.ExecuteNonQuery() = 0 Then

        End If

        ' The mode comes from the label text. If the text matches neither string, no rows are
        ' inserted but the delete is still committed.
        If Lbl_Type.Text = "รายรับ" Then
            For i As Integer = 0 To ListView2.Items.Count - 1
                Dim Date1 As String = Format(DateTimePicker1.Value, "yyyy-MM-dd")
                Dim FD_Date As String = GetdateStart(DateTimePicker1.Value)
                Dim Bills As String = Txt_Bills.Text
                Dim Book_ID As String = Txt_Book_ID.Text
                Dim Book_Name As String = Combo_BK_Name.Text
                Dim Book_s As String = Txt_Book_Name_s.Text
                Dim Type As String = "รายรับ"
                Dim Detail As String = ListView2.Items(i).SubItems(1).Text
                ' Cell text converts implicitly to Double; a non-numeric cell throws, and the
                ' Catch turns that into a rollback and rethrow.
                Dim Qty As Double = ListView2.Items(i).SubItems(2).Text
                Dim M_RCV As Double = ListView2.Items(i).SubItems(3).Text
                Dim M_Pay As Double = 0.0
                ' Income rows carry only receipt amounts. For example, quantity 2 at 500 gives
                ' T_M_RCV 1000 and M_Total_Next 1000, with every pay column 0.
                Dim T_M_RCV As Double = Qty * M_RCV
                Dim T_M_Pay As Double = 0.0
                Dim M_Total_Next As Double = T_M_RCV - T_M_Pay
                Dim Remark As String = ListView2.Items(i).SubItems(5).Text
                Dim EM_RCV As String = Combo_EM_RCV.Text
                Dim EM_Pay As String = Combo_EM_Pay.Text
                Dim Cus_id As String = "0"

                Sql = String.Format("insert into tb_Book_Bank " &
                                    "(Date,FT_Date,Bills,Book_ID,Book_Name,Book_S,Type,Detail,Qty,M_RCV,M_Pay,T_M_RCV,T_M_Pay,M_Total_Next,Shop_ID,Remark,EM_RCV,EM_Pay,Cus_id) " &
                                    "values (@Date,@FT_Date,@Bills,@Book_ID,@Book_Name,@Book_S,@Type,@Detail,@Qty,@M_RCV,@M_Pay,@T_M_RCV,@T_M_Pay,@M_Total_Next,@Shop_ID,@Remark,@EM_RCV,@EM_Pay,@Cus_id)")

                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New SqlClient.SqlCommand(Sql, Cn)
                Else
                    cmd = New SqlClient.SqlCommand(Sql, Cn2)
                End If

                With cmd.Parameters
                    .AddWithValue("@Date", Date1)
                    .AddWithValue("@FT_Date", FD_Date)
                    .AddWithValue("@Bills", Bills)
                    .AddWithValue("@Book_ID", Book_ID)
                    .AddWithValue("@Book_Name", Book_Name)
                    .AddWithValue("@Book_S", Book_s)
                    .AddWithValue("@Type", Type)
                    .AddWithValue("@Detail", Detail)
                    ' Numeric values are sent as strings made by CStr, which formats with the
                    ' current culture.
                    .AddWithValue("@Qty", CStr(Qty))
                    .AddWithValue("@M_RCV", CStr(M_RCV))
                    .AddWithValue("@M_Pay", CStr(M_Pay))
                    .AddWithValue("@T_M_RCV", CStr(T_M_RCV))
                    .AddWithValue("@T_M_Pay", CStr(T_M_Pay))
                    .AddWithValue("@M_Total_Next", CStr(M_Total_Next))
                    ' Shop_ID comes from the status label on the main form, tying each row to the
                    ' shop shown there.
                    .AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
                    .AddWithValue("@Remark", Remark)
                    .AddWithValue("@EM_RCV", EM_RCV)
                    .AddWithValue("@EM_Pay", EM_Pay)
                    .AddWithValue("@Cus_id", Cus_id)
                End With

                cmd.Transaction = Trans
                ' An insert that reports no rows rolls back the whole bill, including the delete.
                ' The method then exits without committing, printing or clearing the form.
                If cmd.ExecuteNonQuery() = 0 Then
                    Trans.Rollback()
                    msg_error("ไม่สามารถบันทึกรายรับได้ !", "ผิดพลาด")
                    Exit Sub
                Else

                End If
            Next
        ElseIf Lbl_Type.Text = "รายจ่าย" Then
            ' Mirrors the income branch with the receipt and pay columns swapped.
            For i As Integer = 0 To ListView2.Items.Count - 1
                Dim Date1 As String = Format(DateTimePicker1.Value, "yyyy-MM-dd")
                Dim FD_Date As String = GetdateStart(DateTimePicker1.Value)
                Dim Bills As String = Txt_Bills.Text
                Dim Book_ID As String = Txt_Book_ID.Text
                Dim Book_Name As String = Combo_BK_Name.Text
                Dim Book_s As String = Txt_Book_Name_s.Text
                Dim Type As String = "รายจ่าย"
                Dim Detail As String = ListView2.Items(i).SubItems(1).Text
                Dim Qty As Double = ListView2.Items(i).SubItems(2).Text
                Dim M_RCV As Double = 0.0
                Dim M_Pay As Double = ListView2.Items(i).SubItems(3).Text
                Dim T_M_RCV As Double = 0.0
                ' Quantity 3 at 150 gives T_M_Pay 450 and M_Total_Next -450, because the net is
                ' always receipts minus payments.
                Dim T_M_Pay As Double = Qty * M_Pay
                Dim M_Total_Next As Double = T_M_RCV - T_M_Pay
                Dim Remark As String = ListView2.Items(i).SubItems(5).Text
                Dim EM_RCV As String = Combo_EM_RCV.Text
                Dim EM_Pay As String = Combo_EM_Pay.Text
                Dim Cus_id As String = "0"

                Sql = String.Format("insert into tb_Book_Bank (Date,FT_Date,Bills,Book_ID,Book_Name,Book_S,Type,Detail,Qty,M_RCV,M_Pay,T_M_RCV,T_M_Pay,M_Total_Next,Shop_ID,Remark,EM_RCV,EM_Pay,Cus_id) " &
                            "values (@Date,@FT_Date,@Bills,@Book_ID,@Book_Name,@Book_S,@Type,@Detail,@Qty,@M_RCV,@M_Pay,@T_M_RCV,@T_M_Pay,@M_Total_Next,@Shop_ID,@Remark,@EM_RCV,@EM_Pay,@Cus_id)")

                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New SqlClient.SqlCommand(Sql, Cn)
                Else
                    cmd = New SqlClient.SqlCommand(Sql, Cn2)
                End If

                With cmd.Parameters
                    .AddWithValue("@Date", Date1)
                    .AddWithValue("@FT_Date", FD_Date)
                    .AddWithValue("@Bills", Bills)
                    .AddWithValue("@Book_ID", Book_ID)
                    .AddWithValue("@Book_Name", Book_Name)
                    .AddWithValue("@Book_S", Book_s)
                    .AddWithValue("@Type", Type)
                    .AddWithValue("@Detail", Detail)
                    .AddWithValue("@Qty", CStr(Qty))
                    .AddWithValue("@M_RCV", CStr(M_RCV))
                    .AddWithValue("@M_Pay", CStr(M_Pay))
                    .AddWithValue("@T_M_RCV", CStr(T_M_RCV))
                    .AddWithValue("@T_M_Pay", CStr(T_M_Pay))
                    .AddWithValue("@M_Total_Next", CStr(M_Total_Next))
                    .AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
                    .AddWithValue("@Remark", Remark)
                    .AddWithValue("@EM_RCV", EM_RCV)
                    .AddWithValue("@EM_Pay", EM_Pay)
                    .AddWithValue("@Cus_id", Cus_id)
                End With

                cmd.Transaction = Trans
                If cmd.ExecuteNonQuery() = 0 Then
                    Trans.Rollback()
                    msg_error("ไม่สามารถบันทึกรายจ่ายได้ !", "ผิดพลาด")
                    Exit Sub
                Else

                End If
            Next
        End If
        Catch ex As Exception
            ' Any exception undoes the delete and the inserts, then rethrows to the caller with
            ' the original stack.
            Trans.Rollback()
            Throw
        End Try
        ' The commit happens only after the whole loop succeeds. The steps after it run outside
        ' the transaction, so a failure in printing or notifying cannot undo the saved bill.
        Trans.Commit()

        Call Print_Preview_Bill_Money()

        ' Loads the settings for this shop. Rows(0) requires a settings row, and a token equal to
        ' "-", "0" or empty skips the notification call.
        Sql = "select * from Tb_Program_Setting Where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
        Dim tbb As DataTable = cmd_excuteTeDataTable()
        Dim Token As String = tbb.Rows(0)("Token")

        If Token = "-" Or Token = "0" Or Token = "" Then

        Else

            Call Token_Line_Sen()

        End If

        ' Clears the entry, draws a new bill number from the updated table, then reloads the
        ' search list, the combos and the row colours.
        Call Claer_Textbox()

        Call genarate_Grp_Prd_ID()

        Call Search_Data()

        Call GetData_To_Combobox()

        Call Color_Lisview()

        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Builds the next bill number from the current year plus 543, a dash and a seven-digit
    ''' zero-padded counter. The counter is the row count plus one, so 41 rows give the suffix
    ''' 0000042. If that number is already used, Max(LineID) plus one is used instead and is not
    ''' checked again; an empty table gives 0000001.
    ''' </summary>
    Friend Sub genarate_Grp_Prd_ID()

        Sql = "select count(LineID) from tb_Book_Bank"
        If cmd_excuteScalar() > 0 Then
            Sql = "select Count(LineID) from tb_Book_Bank"
            Dim newGNP_num As Integer = (cmd_excuteScalar() + 1)
            Txt_Bills.Text = (Date.Now.Year + 543) & "-" & newGNP_num.ToString.PadLeft(7, "0")

            Sql = "select count (Bills) from tb_Book_Bank where Bills='" & Txt_Bills.Text & "'"
            If cmd_excuteScalar() > 0 Then
                Sql = "select Max(LineID) from tb_Book_Bank"
                Dim newGNP_num_1 As Integer = (cmd_excuteScalar() + 1)
                Txt_Bills.Text = (Date.Now.Year + 543) & "-" & newGNP_num_1.ToString.PadLeft(7, "0")
            End If

        Else
            Txt_Bills.Text = (Date.Now.Year + 543) & "-" & "0000001"
        End If

    End Sub

    ''' <summary>
    ''' Resets the entry controls to their defaults and empties ListView2, discarding any unsaved
    ''' lines.
    ''' </summary>
    Friend Sub Claer_Textbox()

        Combo_BK_Name.Text = "-"
        Combo_Detail.Text = "-"
        Txt_Book_ID.Text = ""
        Txt_Book_Name_s.Text = ""
        Txt_Qty.Text = "1"
        Txt_Money.Text = "0.00"
        Combo_Remark.Text = "-"
        ListView2.Items.Clear()
        Txt_Money.Text = "0.00"
        Txt_Total_Qty.Text = "0.00"
        Txt_Total_Monney.Text = "0.00"

        Combo_EM_RCV.Text = "-"
        Combo_EM_Pay.Text = "-"

        ' Returns the search filter to the all-types option, the first item the setup routine adds
        ' to Combo_Type.
        Combo_Type.Text = "ทั้งหมด"

        txt_Search.Text = ""


    End Sub

    ''' <summary>
    ''' Resets all three date pickers to today, then reloads ListView1 with the rows whose FT_Date
    ''' falls between the start values of pickers 2 and 3. Right after the reset, that range shows
    ''' only today's rows.
    ''' </summary>
    Friend Sub Reset_Restviwe_Data()
        'เรียกข้อมูลใน Listview 1 ใหม่
        DateTimePicker1.Value = Today()
        DateTimePicker2.Value = Today()
        DateTimePicker3.Value = Today()

        ' The range bounds are concatenated into the SQL text, so they take whatever format
        ' GetdateStart returns.
        Sql = String.Format("select * from tb_Book_Bank " &
                                            "Where FT_Date Between '" & GetdateStart(DateTimePicker2.Value) & "' AND '" & GetdateStart(DateTimePicker3.Value) & "'")

        Dim Tbl_mn As DataTable
        Tbl_mn = cmd_excuteTeDataTable()

        ListView1.Items.Clear()
        For i As Integer = 0 To Tbl_mn.Rows.Count - 1
            ' Each row has fourteen cells: a running row number, then stored columns. Quantities
            ' are shown without decimals and amounts with two, so 1234.5 appears as 1,234.50.
            Dim s(13) As String
            s(0) = ListView1.Items.Count + 1
            s(1) = Tbl_mn.Rows(i)("Date")
            s(2) = Tbl_mn.Rows(i)("Bills")
            s(3) = Tbl_mn.Rows(i)("Book_Name")
            s(4) = Tbl_mn.Rows(i)("Type")
            s(5) = Tbl_mn.Rows(i)("Detail")

            s(6) = CDbl(Tbl_mn.Rows(i)("Qty")).ToString("#,##0")

            s(7) = CDbl(Tbl_mn.Rows(i)("M_RCV")).ToString("#,##0.00")
            s(8) = CDbl(Tbl_mn.Rows(i)("M_Pay")).ToString("#,##0.00")
            s(9) = CDbl(Tbl_mn.Rows(i)("T_M_RCV")).ToString("#,##0.00")
            s(10) = CDbl(Tbl_mn.Rows(i)("T_M_Pay")).ToString("#,##0.00")
            s(11) = Tbl_mn.Rows(i)("Remark")
            s(12) = Tbl_mn.Rows(i)("EM_RCV")
            s(13) = Tbl_mn.Rows(i)("EM_Pay")
            Dim number As ListViewItem

            number = New ListViewItem(s)
            ListView1.Items.Add(number)
        Next
        'ทำสี Listview

        For i As Integer = 0 To ListView1.Items.Count - 2 Step 2
            'Listview Item back color at row position
            ListView1.Items(i).BackColor = Color.White
            ' Rows are striped in pairs, white then light yellow. The loop stops at Count - 2, so
            ' with 5 rows it colours rows 0 to 3 and row 4 keeps its default colour.
            ListView1.Items(i + 1).BackColor = Color.LightYellow
        Next

        ' Totals and Color_Lisview run only after ListView1 has been fully rebuilt.
        Call Total_Money()

        Call Color_Lisview()

    End Sub

End Class
