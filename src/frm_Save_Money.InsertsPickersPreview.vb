' Posts the lines listed in DataGridView1 to tb_Book_ACC as income or expense entries, and also
' runs the pickers, payment-method toggles, page switching and voucher printing around that entry
' form. Insert_Data_RCV and Insert_Data_Pay follow one pattern: each grid row becomes one insert,
' carrying the bill-level values from the form's controls plus that row's own cells.
' My.Settings.Swicht_ConnectionString_Control picks the connection for each insert. The three
' payment checkboxes keep each other exclusive and decide which Pay_BY value and bank fields the
' inserts store. Print_Preview1 reads back the rows whose Number equals Txt_Bil_ID, binds that
' same query to a Telerik report and adds the bill total in words, so rows with that number must
' already exist.
Imports DevExpress.XtraEditors
Partial Public Class frm_Save_Money
    Inherits XtraForm

    ''' <summary>
    ''' Writes each grid row as one income entry. For example, a grid with 3 rows gives 3 inserts
    ''' that share Number, dates, book, customer, shop and payment fields, and differ only in grid
    ''' columns 3 to 8 and 10. The loop stops at the first insert that reports zero affected rows.
    ''' Rows inserted before that point stay as written, because each ExecuteNonQuery runs on its
    ''' own.
    ''' </summary>
    Private Sub Insert_Data_RCV()
        Cursor.Current = Cursors.WaitCursor
        ' connect is called once before the loop; every command built below runs on M_cd.Cn or
        ' M_cd.Cn2.
        M_cd.connect()
        With DataGridView1
            For i As Integer = 0 To .Rows.Count - 1
                ' Column 10 holds the row's remark and is converted implicitly to String.
                Dim Remark As String = DataGridView1.Rows(i).Cells(10).Value

                M_cd.Sql = "insert into tb_Book_ACC (Date,FT_Date,Number,Book_Acc,Type_M,Bill_NO,Detail,Qty,Money_RCV,Money_Pay,Remark,EM_RCV,EM_Pay,Remark_Bil,Cus_id,Group_Detail,Book_Number,Shop_ID,Price_Vat,Price_Vat_N,Type_Vat,Vat_Persen,Chk_Vat_N,Vat_N_Persen,Unit,Username,Approve,Pay_BY,M_BookName,M_BankName,M_BookNumber,Date_MOln,Number_Print,Bill_Status) values (@Date,@FT_Date,@Number,@Book_Acc,@Type_M,@Bill_NO,@Detail,@Qty,@Money_RCV,@Money_Pay,@Remark,@EM_RCV,@EM_Pay,@Remark_Bil,@Cus_id,@Group_Detail,@Book_Number,@Shop_ID,@Price_Vat,@Price_Vat_N,@Type_Vat,@Vat_Persen,@Chk_Vat_N,@Vat_N_Persen,@Unit,@Username,@Approve,@Pay_BY,@M_BookName,@M_BankName,@M_BookNumber,@Date_MOln,@Number_Print,@Bill_Status)"
                ' An empty setting selects M_cd.Cn and any other value selects Cn2.
                ' Insert_Data_Pay uses the same rule, and so does the report connection in
                ' Print_Preview1.
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                Else
                    M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                End If
                M_cd.cmd.Parameters.Clear()
                ' Date and FT_Date both take DateTimePicker1 through GetdateStart_EN, so the two
                ' columns always get the same value.
                M_cd.cmd.Parameters.AddWithValue("Date", M_gn.GetdateStart_EN(DateTimePicker1.Value)).ToString()
                M_cd.cmd.Parameters.AddWithValue("FT_Date", M_gn.GetdateStart_EN(DateTimePicker1.Value)).ToString()
                M_cd.cmd.Parameters.AddWithValue("Number", Txt_Bil_ID.Text)
                M_cd.cmd.Parameters.AddWithValue("Book_Acc", Combo_BookName.Text)
                ' The fixed Type_M literal marks the row as income. Insert_Data_Pay writes its own
                ' literal at the same place.
                M_cd.cmd.Parameters.AddWithValue("Type_M", "รายรับ")

                ' The per-row cell indexes are fixed: 3 group, 4 bill no, 5 detail, 6 qty, 7 unit,
                ' 8 amount, 10 remark. Reordering the grid's columns changes what lands in each
                ' field.
                M_cd.cmd.Parameters.AddWithValue("Bill_NO", .Rows(i).Cells(4).Value).ToString()
                M_cd.cmd.Parameters.AddWithValue("Detail", .Rows(i).Cells(5).Value).ToString()
                ' CDbl throws on text that is not numeric, so one bad Qty or amount cell ends the
                ' loop part-way, after the earlier rows have been inserted.
                M_cd.cmd.Parameters.AddWithValue("Qty", CDbl(.Rows(i).Cells(6).Value))
                M_cd.cmd.Parameters.AddWithValue("Unit", .Rows(i).Cells(7).Value).ToString()

                ' On an income row the amount goes to Money_RCV and Money_Pay is zero;
                ' Insert_Data_Pay swaps the two.
                M_cd.cmd.Parameters.AddWithValue("Money_RCV", CDbl(.Rows(i).Cells(8).Value))
                M_cd.cmd.Parameters.AddWithValue("Money_Pay", 0)
                ' The VAT fields are constants: zero VAT amounts, the "No vat" type, and
                ' Vat_Persen stored as 7 whatever the row holds.
                M_cd.cmd.Parameters.AddWithValue("Price_Vat", 0)
                M_cd.cmd.Parameters.AddWithValue("Price_Vat_N", 0)
                M_cd.cmd.Parameters.AddWithValue("Type_Vat", "No vat")
                M_cd.cmd.Parameters.AddWithValue("Vat_Persen", 7)
                M_cd.cmd.Parameters.AddWithValue("Chk_Vat_N", "0")
                M_cd.cmd.Parameters.AddWithValue("Vat_N_Persen", 0)
                M_cd.cmd.Parameters.AddWithValue("Remark", Remark)

                M_cd.cmd.Parameters.AddWithValue("EM_RCV", Combo_EmRCV.Text)
                M_cd.cmd.Parameters.AddWithValue("EM_Pay", Combo_EmCheck.Text)
                M_cd.cmd.Parameters.AddWithValue("Remark_Bil", Txt_Remark_Bil.Text)
                M_cd.cmd.Parameters.AddWithValue("Cus_id", Lbl_Cus_ID.Text)
                M_cd.cmd.Parameters.AddWithValue("Group_Detail", .Rows(i).Cells(3).Value).ToString()
                M_cd.cmd.Parameters.AddWithValue("Book_Number", Txt_Book_ID.Text)
                M_cd.cmd.Parameters.AddWithValue("Shop_ID", Lbl_Shop_ID.Text)
                ' Username is read from the label on Frm_main's default instance.
                M_cd.cmd.Parameters.AddWithValue("Username", Frm_main.Lbl_Username.Text)
                M_cd.cmd.Parameters.AddWithValue("Approve", Combo_Approve.Text)

                ' One of the three payment boxes must be checked. If none is, @Pay_BY,
                ' @M_BookName, @M_BankName and @M_BookNumber are never added, and SqlClient raises
                ' an error when the command runs. The checks run in order cash, transfer, credit,
                ' although the CheckedChanged handlers normally allow only one checked box.
                If Chk_Cash.Checked = True Then
                    M_cd.cmd.Parameters.AddWithValue("Pay_BY", "เงินสด")
                    ' A cash payment stores "-" in all three bank fields; the other two methods
                    ' copy the bank controls.
                    M_cd.cmd.Parameters.AddWithValue("M_BookName", "-")
                    M_cd.cmd.Parameters.AddWithValue("M_BankName", "-")
                    M_cd.cmd.Parameters.AddWithValue("M_BookNumber", "-")
                ElseIf Chk_Oln.Checked = True Then
                    M_cd.cmd.Parameters.AddWithValue("Pay_BY", "เงินโอน")
                    M_cd.cmd.Parameters.AddWithValue("M_BookName", Combo_M_BookName.Text)
                    M_cd.cmd.Parameters.AddWithValue("M_BankName", Txt_M_BankName.Text)
                    M_cd.cmd.Parameters.AddWithValue("M_BookNumber", Txt_M_BookNumber.Text)
                ElseIf Chk_Check_credit.Checked = True Then
                    M_cd.cmd.Parameters.AddWithValue("Pay_BY", "เงินเครดิต")
                    M_cd.cmd.Parameters.AddWithValue("M_BookName", Combo_M_BookName.Text)
                    M_cd.cmd.Parameters.AddWithValue("M_BankName", Txt_M_BankName.Text)
                    M_cd.cmd.Parameters.AddWithValue("M_BookNumber", Txt_M_BookNumber.Text)
                End If
                ' Date_MOln always comes from DateTimePicker2, whatever the payment method.
                M_cd.cmd.Parameters.AddWithValue("Date_MOln", M_gn.GetdateStart_EN(DateTimePicker2.Value)).ToString()
                M_cd.cmd.Parameters.AddWithValue("Number_Print", Txt_Bil_ID_Print.Text)
                ' Bill_Status gets the form's Bil_Status value as it stands at the time of the
                ' call.
                M_cd.cmd.Parameters.AddWithValue("Bill_Status", Bil_Status)

                ' A return of zero shows the error and leaves the method. A SqlException is not
                ' caught here and goes up to the caller.
                If M_cd.cmd.ExecuteNonQuery() = 0 Then
                    M_cd.msg_error("ไม่สามารถบันทึกรายรับได้ !", "ผิดพลาด")
                    Exit Sub
                End If
            Next
        End With
    End Sub
    ''' <summary>
    ''' Mirrors Insert_Data_RCV. It differs only in the Type_M literal, in putting the column-8
    ''' amount into Money_Pay with Money_RCV zero, and in the error text. A change to the column
    ''' list has to be made in both methods.
    ''' </summary>
    Private Sub Insert_Data_Pay()
        Cursor.Current = Cursors.WaitCursor
        M_cd.connect()

        With DataGridView1
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                Dim Remark As String = DataGridView1.Rows(i).Cells(10).Value
                M_cd.Sql = "insert into tb_Book_ACC (Date,FT_Date,Number,Book_Acc,Type_M,Bill_NO,Detail,Qty,Money_RCV,Money_Pay,Remark,EM_RCV,EM_Pay,Remark_Bil,Cus_id,Group_Detail,Book_Number,Shop_ID,Price_Vat,Price_Vat_N,Type_Vat,Vat_Persen,Chk_Vat_N,Vat_N_Persen,Unit,Username,Approve,Pay_BY,M_BookName,M_BankName,M_BookNumber,Date_MOln,Number_Print,Bill_Status) values (@Date,@FT_Date,@Number,@Book_Acc,@Type_M,@Bill_NO,@Detail,@Qty,@Money_RCV,@Money_Pay,@Remark,@EM_RCV,@EM_Pay,@Remark_Bil,@Cus_id,@Group_Detail,@Book_Number,@Shop_ID,@Price_Vat,@Price_Vat_N,@Type_Vat,@Vat_Persen,@Chk_Vat_N,@Vat_N_Persen,@Unit,@Username,@Approve,@Pay_BY,@M_BookName,@M_BankName,@M_BookNumber,@Date_MOln,@Number_Print,@Bill_Status)"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                Else
                    M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                End If
                M_cd.cmd.Parameters.Clear()
                M_cd.cmd.Parameters.AddWithValue("Date", M_gn.GetdateStart_EN(DateTimePicker1.Value)).ToString()
                M_cd.cmd.Parameters.AddWithValue("FT_Date", M_gn.GetdateStart_EN(DateTimePicker1.Value)).ToString()
                M_cd.cmd.Parameters.AddWithValue("Number", Txt_Bil_ID.Text)
                M_cd.cmd.Parameters.AddWithValue("Book_Acc", Combo_BookName.Text)
                M_cd.cmd.Parameters.AddWithValue("Type_M", "รายจ่าย")

                ' FROM ListGrid
                M_cd.cmd.Parameters.AddWithValue("Bill_NO", .Rows(i).Cells(4).Value).ToString()
                M_cd.cmd.Parameters.AddWithValue("Detail", .Rows(i).Cells(5).Value).ToString()
                M_cd.cmd.Parameters.AddWithValue("Qty", CDbl(.Rows(i).Cells(6).Value))
                M_cd.cmd.Parameters.AddWithValue("Unit", .Rows(i).Cells(7).Value).ToString()

                M_cd.cmd.Parameters.AddWithValue("Money_RCV", 0)
                ' On an expense row the amount from column 8 goes to Money_Pay.
                M_cd.cmd.Parameters.AddWithValue("Money_Pay", CDbl(.Rows(i).Cells(8).Value))
                M_cd.cmd.Parameters.AddWithValue("Price_Vat", 0)
                M_cd.cmd.Parameters.AddWithValue("Price_Vat_N", 0)
                M_cd.cmd.Parameters.AddWithValue("Type_Vat", "No vat")
                M_cd.cmd.Parameters.AddWithValue("Vat_Persen", 7)
                M_cd.cmd.Parameters.AddWithValue("Chk_Vat_N", "0")
                M_cd.cmd.Parameters.AddWithValue("Vat_N_Persen", 0)
                M_cd.cmd.Parameters.AddWithValue("Remark", Remark)

                M_cd.cmd.Parameters.AddWithValue("EM_RCV", Combo_EmRCV.Text)
                M_cd.cmd.Parameters.AddWithValue("EM_Pay", Combo_EmCheck.Text)
                M_cd.cmd.Parameters.AddWithValue("Remark_Bil", Txt_Remark_Bil.Text)
                M_cd.cmd.Parameters.AddWithValue("Cus_id", Lbl_Cus_ID.Text)
                M_cd.cmd.Parameters.AddWithValue("Group_Detail", .Rows(i).Cells(3).Value).ToString()
                M_cd.cmd.Parameters.AddWithValue("Book_Number", Txt_Book_ID.Text)
                M_cd.cmd.Parameters.AddWithValue("Shop_ID", Lbl_Shop_ID.Text)
                M_cd.cmd.Parameters.AddWithValue("Username", Frm_main.Lbl_Username.Text)
                M_cd.cmd.Parameters.AddWithValue("Approve", Combo_Approve.Text)
                If Chk_Cash.Checked = True Then
                    M_cd.cmd.Parameters.AddWithValue("Pay_BY", "เงินสด")
                    M_cd.cmd.Parameters.AddWithValue("M_BookName", "-")
                    M_cd.cmd.Parameters.AddWithValue("M_BankName", "-")
                    M_cd.cmd.Parameters.AddWithValue("M_BookNumber", "-")
                ElseIf Chk_Oln.Checked = True Then
                    M_cd.cmd.Parameters.AddWithValue("Pay_BY", "เงินโอน")
                    M_cd.cmd.Parameters.AddWithValue("M_BookName", Combo_M_BookName.Text)
                    M_cd.cmd.Parameters.AddWithValue("M_BankName", Txt_M_BankName.Text)
                    M_cd.cmd.Parameters.AddWithValue("M_BookNumber", Txt_M_BookNumber.Text)
                ElseIf Chk_Check_credit.Checked = True Then
                    M_cd.cmd.Parameters.AddWithValue("Pay_BY", "เงินเครดิต")
                    M_cd.cmd.Parameters.AddWithValue("M_BookName", Combo_M_BookName.Text)
                    M_cd.cmd.Parameters.AddWithValue("M_BankName", Txt_M_BankName.Text)
                    M_cd.cmd.Parameters.AddWithValue("M_BookNumber", Txt_M_BookNumber.Text)
                End If
                M_cd.cmd.Parameters.AddWithValue("Date_MOln", M_gn.GetdateStart_EN(DateTimePicker2.Value)).ToString()
                M_cd.cmd.Parameters.AddWithValue("Number_Print", Txt_Bil_ID_Print.Text)
                M_cd.cmd.Parameters.AddWithValue("Bill_Status", Bil_Status)

                ' Uses the same stop rule as the income insert: the first zero-row result ends the
                ' loop, and earlier rows stay written.
                If M_cd.cmd.ExecuteNonQuery() = 0 Then
                    M_cd.msg_error("ไม่สามารถบันทึกรายจ่ายได้ !", "ผิดพลาด")
                    Exit Sub
                End If
            Next
        End With
    End Sub
    ''' <summary>
    ''' Each picker button fills its dialog's list before ShowDialog, so the modal window opens
    ''' already populated. The default form instance is reused on every click.
    ''' </summary>
    Private Sub Btn_Select_Shop_Click(sender As Object, e As EventArgs) Handles Btn_Select_Shop.Click
        With frm_Select_Shop
            .Get_Data_To_GridView1()
            .ShowDialog()
        End With
    End Sub
    Private Sub Btn_Select_Book_Click(sender As Object, e As EventArgs) Handles Btn_Select_Book.Click
        With frm_Select_Book
            .Search_Data()
            .ShowDialog()
        End With
    End Sub
    Private Sub Btn_Select_Cus_Click(sender As Object, e As EventArgs) Handles Btn_Select_Cus.Click
        With frm_Select_Cus
            .Search_Data_Customer()
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Txt_Group gets focus before its picker opens; Btn_Select_Detail does the same for
    ''' Txt_Detail.
    ''' </summary>
    Private Sub Btn_Select_Group_Click(sender As Object, e As EventArgs) Handles Btn_Select_Group.Click
        Txt_Group.Focus()
        With frm_Select_Group
            .Search_Data()
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' One handler serves three text boxes and rechecks all three on every change. A box whose text
    ''' equals its placeholder word is drawn gray and any other text black; for example, adding one
    ''' letter after the placeholder turns it black.
    ''' </summary>
    Private Sub Txt_Group_TextChanged(sender As Object, e As EventArgs) Handles Txt_Group.TextChanged, Txt_Detail.TextChanged, Txt_Unit.TextChanged
        If Txt_Group.Text = "กลุ่มประเภท" Then
            Txt_Group.ForeColor = Color.Gray
        Else
            Txt_Group.ForeColor = Color.Black
        End If

        If Txt_Detail.Text = "รายการ" Then
            Txt_Detail.ForeColor = Color.Gray
        Else
            Txt_Detail.ForeColor = Color.Black
        End If

        If Txt_Unit.Text = "หน่วยนับ" Then
            Txt_Unit.ForeColor = Color.Gray
        Else
            Txt_Unit.ForeColor = Color.Black
        End If
    End Sub
    Private Sub Btn_Select_Detail_Click(sender As Object, e As EventArgs) Handles Btn_Select_Detail.Click
        Txt_Detail.Focus()
        With frm_Select_Detail
            .Search_Data()
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' SimpleButton1 to SimpleButton3 switch NavigationFrame1 to pages 1 to 3. SimpleButton6,
    ''' SimpleButton4 and SimpleButton5 switch NavigationFrame2 to pages 4, 5 and 7.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.NavigationFrame1.SelectedPage = Me.NavigationPage1
    End Sub
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.NavigationFrame1.SelectedPage = Me.NavigationPage2
    End Sub
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Me.NavigationFrame1.SelectedPage = Me.NavigationPage3
    End Sub
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.NavigationFrame2.SelectedPage = Me.NavigationPage4
    End Sub
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Me.NavigationFrame2.SelectedPage = Me.NavigationPage5
    End Sub
    ''' <summary>
    ''' Checking cash clears the other two boxes and disables the bank fields, since cash inserts
    ''' store "-" there; unchecking it enables them again. CheckedChanged fires only on a real
    ''' change. So checking the transfer box while cash is checked runs the Else branch here, and
    ''' the bank fields come back on.
    ''' </summary>
    Private Sub Chk_Cash_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Cash.CheckedChanged
        If Chk_Cash.Checked Then
            Chk_Oln.Checked = False
            Chk_Check_credit.Checked = False
            Combo_M_BookName.Enabled = False
            Txt_M_BankName.Enabled = False
            Txt_M_BookNumber.Enabled = False
        Else
            Combo_M_BookName.Enabled = True
            Txt_M_BankName.Enabled = True
            Txt_M_BookNumber.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' The transfer box also sets the text of Lbl_M_BookNumber. The credit handler leaves that
    ''' label alone, so it keeps whatever text it had last.
    ''' </summary>
    Private Sub Chk_Oln_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Oln.CheckedChanged
        If Chk_Oln.Checked Then
            Chk_Cash.Checked = False
            Chk_Check_credit.Checked = False
            Lbl_M_BookNumber.Text = "เลขที่บัญชี"
        End If
    End Sub
    ''' <summary>
    ''' Only clears the other two boxes. It does not touch the bank fields' Enabled state; if cash
    ''' was checked, clearing it lets the cash handler enable them.
    ''' </summary>
    Private Sub Chk_CheckBank_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Check_credit.CheckedChanged
        If Chk_Check_credit.Checked Then
            Chk_Oln.Checked = False
            Chk_Cash.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Fills the bank name and number from earlier tb_Book_ACC entries that have the same book
    ''' name. Single quotes are doubled, so O'Neil becomes 'O''Neil' inside the literal. With no
    ''' ORDER BY, SQL Server decides which distinct pair comes back as row 0. If nothing matches,
    ''' both boxes keep their typed text.
    ''' </summary>
    Private Sub Combo_M_BookName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_M_BookName.SelectedIndexChanged
        M_cd.Sql = "SELECT DISTINCT M_BankName,M_BookNumber FROM tb_Book_ACC Where M_BookName='" & CStr(Combo_M_BookName.Text).Replace("'", "''") & "'"
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        If dt.Rows.Count > 0 Then
            Txt_M_BookNumber.Text = dt.Rows(0).Item("M_BookNumber").ToString
            Txt_M_BankName.Text = dt.Rows(0).Item("M_BankName").ToString
        End If
    End Sub
    ''' <summary>
    ''' Shows the voucher for the bill number in Txt_Bil_ID. The detail query has to be built and
    ''' bound to the report before M_cd.Sql is reused for the total.
    ''' </summary>
    Private Sub Print_Preview1()
        Cursor.Current = Cursors.WaitCursor
        With frm_Repot_Print_Preview
            ' Txt_Type_M picks the income or the expense detail query. Both alias their total
            ' column to Total_Money, so the report binds one field name either way. FORMAT with
            ' culture 'TH' renders the two dates as day, full month name and year in Thai form.
            If Txt_Type_M.Text = "บันทึกรายรับ" Then
                M_cd.Sql = String.Format("SELECT TB.Number,TB.Number_Print, TB.Username, TB.Approve,TB.Bill_NO,TB.Book_Acc,TB.Book_Number,TB.Remark_Bil, Format( TB.Date_MOln,'dd MMMM yyyy','TH')as Date_MOlnTH,TB.Detail,TB.EM_Pay,TB.EM_RCV, Format( TB.FT_Date,'dd MMMM yyyy','TH')as FT_DateTH, TB.Pay_BY ,TB.M_BankName,TB.M_BookNumber,TB.M_BookName,TB.Qty, TB.Unit,TB.Money_RCV,(TB.Total_Money_RCV)as Total_Money ,TB.Unit,TBC.Cus_Address,TBC.Cus_Address2,TBC.Cus_Name_Last,TBC.Cus_Phone,TBC.Cus_Tax_ID,TBS.Shop_Name,TBS.Shop_Address,TBS.Shop_Address2,TBS.Shop_Phone,TBS.Shop_Tax_ID,TBS.Shop_Pic FROM TB_Book_ACC TB Left Join Tb_Customer TBC ON TB.Cus_id=TBC.Cus_ID Left join tb_Shop TBS ON TBS.Shop_ID=TB.Shop_ID Where Number='" & Txt_Bil_ID.Text.Replace("'", "''") & "'")
            ElseIf Txt_Type_M.Text = "บันทึกรายจ่าย" Then
                M_cd.Sql = String.Format("SELECT TB.Number,TB.Number_Print, TB.Username, TB.Approve,TB.Bill_NO,TB.Book_Acc,TB.Book_Number,TB.Remark_Bil, Format( TB.Date_MOln,'dd MMMM yyyy','TH')as Date_MOlnTH,TB.Detail,TB.EM_Pay,TB.EM_RCV, Format( TB.FT_Date,'dd MMMM yyyy','TH')as FT_DateTH, TB.Pay_BY ,TB.M_BankName,TB.M_BookNumber,TB.M_BookName,TB.Qty, TB.Unit,TB.Money_Pay,(TB.Total_Money_Pay)as Total_Money ,TB.Unit,TBC.Cus_Address,TBC.Cus_Address2,TBC.Cus_Name_Last,TBC.Cus_Phone,TBC.Cus_Tax_ID,TBS.Shop_Name,TBS.Shop_Address,TBS.Shop_Address2,TBS.Shop_Phone,TBS.Shop_Tax_ID,TBS.Shop_Pic FROM TB_Book_ACC TB Left Join Tb_Customer TBC ON TB.Cus_id=TBC.Cus_ID Left join tb_Shop TBS ON TBS.Shop_ID=TB.Shop_ID Where Number='" & Txt_Bil_ID.Text.Replace("'", "''") & "'")
            End If
            ' The code reads Rows(0) below, so at least one row with this Number must exist; an
            ' empty result throws.
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

            Dim rpt As New ReceiptVoucher()
            ' The report's SqlDataSource takes the detail query text here, before M_cd.Sql is
            ' overwritten with the SUM query. Moving this block below the SUM assignment would
            ' bind the report to the total instead. Cn_R or Cn_R2 is chosen by the same setting
            ' the inserts use.
            Dim sqlDS = New Telerik.Reporting.SqlDataSource()
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlDS.ConnectionString = M_cd.Cn_R
                sqlDS.SelectCommand = M_cd.Sql
            Else
                sqlDS.ConnectionString = M_cd.Cn_R2
                sqlDS.SelectCommand = M_cd.Sql
            End If
            ' The first row's Pay_BY sets the three report checkboxes. The inserts write one
            ' Pay_BY for every row of a bill, so the first row stands for all of them. A value
            ' that matches none of the three leaves the checkboxes as the report defines them.
            If dt.Rows(0).Item("Pay_BY").ToString = "เงินสด" Then
                rpt.CheckBox1_Cash.Value = True
                rpt.CheckBox2_Oln.Value = False
                rpt.CheckBox3_CheckBank.Value = False
            ElseIf dt.Rows(0).Item("Pay_BY").ToString = "เงินโอน" Then
                rpt.CheckBox1_Cash.Value = False
                rpt.CheckBox2_Oln.Value = True
                rpt.CheckBox3_CheckBank.Value = False
            ElseIf dt.Rows(0).Item("Pay_BY").ToString = "เงินเครดิต" Then
                rpt.CheckBox1_Cash.Value = False
                rpt.CheckBox2_Oln.Value = False
                rpt.CheckBox3_CheckBank.Value = True
            End If

            ' The titles and labels follow the entry type. Only the expense branch copies the
            ' customer name into Txt_EM_Cus_Name.
            If Txt_Type_M.Text = "บันทึกรายรับ" Then
                rpt.Txt_TitleTH.Value = "ใบสำคัญรับ"
                rpt.Txt_TitleEN.Value = "RECIEPT VOUCHER"
                rpt.Lbl_ReceivedFrom.Value = "รับจาก"
                ' Sums the totals over every row of the bill. For example, rows with 100 and
                ' 250.50 give 350.50, which NumberToThaiWord then spells out.
                M_cd.Sql = String.Format("SELECT SUM(Total_Money_RCV)as Total_Money FROM TB_Book_ACC Where Number='" & Txt_Bil_ID.Text.Replace("'", "''") & "'")

                rpt.Lbl_RCV_Pay_Monney.Value = "ผู้รับเงิน"
            ElseIf Txt_Type_M.Text = "บันทึกรายจ่าย" Then
                rpt.Txt_TitleTH.Value = "ใบสำคัญจ่าย"
                rpt.Txt_TitleEN.Value = "PAYMENT VOUCHER"
                rpt.Lbl_ReceivedFrom.Value = "จ่ายให้"
                M_cd.Sql = String.Format("SELECT SUM(Total_Money_Pay)as Total_Money FROM TB_Book_ACC Where Number='" & Txt_Bil_ID.Text.Replace("'", "''") & "'")

                rpt.Lbl_RCV_Pay_Monney.Value = "ผู้รับเงิน"
                rpt.Txt_EM_Cus_Name.Value = dt.Rows(0).Item("Cus_Name_Last").ToString
            End If
            ' Runs the SUM query now held in M_cd.Sql; dt_R has the single Total_Money column.
            Dim dt_R As DataTable = M_cd.cmd_excuteTeDataTable()
            Dim objCls As New M_gn.MoneyExt
            ' The written amount is wrapped as " ( words )" before it goes on the report.
            rpt.Txt_Total_TH.Value = " ( " & objCls.NumberToThaiWord(CDbl(dt_R.Rows(0).Item("Total_Money"))) & " )"
            ' The data source is set before the viewer gets the report and refreshes it, so the
            ' preview loads the bound detail rows when the modal dialog opens.
            rpt.DataSource = sqlDS
            .ReportViewer_PrintPreview.ReportSource = rpt
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
    End Sub
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Me.NavigationFrame2.SelectedPage = Me.NavigationPage7
    End Sub
    ''' <summary>
    ''' Picks the thumbnail by the chosen template name, and any text that matches none of the three
    ''' shows the no-picture icon. PictureBox2_Click repeats this mapping, so the two lists must be
    ''' changed together.
    ''' </summary>
    Private Sub Combo_Print_Bil_RCV_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Print_Bil_RCV.SelectedIndexChanged
        If Combo_Print_Bil_RCV.Text = "ใบสำคัญรับ-จ่าย" Then
            PictureBox2.Image = My.Resources.ReceiptVoucher1
        ElseIf Combo_Print_Bil_RCV.Text = "ใบเสร็จรับเงิน" Then
            PictureBox2.Image = My.Resources.Receipt1
        ElseIf Combo_Print_Bil_RCV.Text = "Label80mm" Then
            PictureBox2.Image = My.Resources.Label80mm
        Else
            PictureBox2.Image = My.Resources.icon_nopicture
        End If
    End Sub
    ''' <summary>
    ''' Clicking the thumbnail puts the same template image into the sample preview dialog and opens
    ''' it as a modal window.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        With frm_Save_Money_SamplePreview
            If Combo_Print_Bil_RCV.Text = "ใบสำคัญรับ-จ่าย" Then
                .PictureBox1.Image = My.Resources.ReceiptVoucher1
            ElseIf Combo_Print_Bil_RCV.Text = "ใบเสร็จรับเงิน" Then
                .PictureBox1.Image = My.Resources.Receipt1
            ElseIf Combo_Print_Bil_RCV.Text = "Label80mm" Then
                .PictureBox1.Image = My.Resources.Label80mm
            Else
                .PictureBox1.Image = My.Resources.icon_nopicture
            End If
            .ShowDialog()
        End With
    End Sub
End Class
