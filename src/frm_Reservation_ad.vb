' Windows form for entering a new reservation or editing an existing one, with a grid of free
' extras attached to it. The caption of btn_Save picks the mode: btn_Save_Click checks the fields
' and the extras grid, then either makes sure the number is unused and calls Insert_into, or reads
' the stored customer, price and linked receipt into shared fields and calls Update_Table. Both
' save paths rewrite the extras through Insert_TB_Reservation_Extra_Free, refresh other forms when
' they are visible and show a print preview. After saving, frm_receipt_create may open: blank
' after an insert when the receipt box is ticked, or filled for editing after an update that
' changed customer or price on a reservation that has a receipt. Every command runs on M_cd.Cn
' when the connection switch setting is empty and on M_cd.Cn2 otherwise.
Imports System.Data.SqlClient
Public Class frm_Reservation_ad
    Dim MaxID As Integer = 0
    ''' <summary>
    ''' Table name used by the duplicate check, by the UPDATE statement and by UpdateBillRunning.
    ''' The INSERT statement and the receipt join name the same table literally.
    ''' </summary>
    Dim tbleName As String = "TB_Reservation"
    ''' <summary>
    ''' docType and prefix are passed as a pair to both GenerateNewBillNumber and UpdateBillRunning,
    ''' so the number that is generated and the number that is recorded share one series.
    ''' </summary>
    Dim docType As String = "เอกสารใบจอง"
    Dim prefix As String = "RSV"
    ''' <summary>
    ''' Bil_Tax_ID, Cus_ID_1 and Re_Price_1 hold the stored values read in the edit branch of
    ''' btn_Save_Click. Update_Table and Open_Bil_invoice_Edit read them later, so they are only
    ''' valid after that branch has run.
    ''' </summary>
    Dim Bil_Tax_ID As String
    Dim Cus_ID_1 As String
    Dim Re_Price_1 As String

    Private Sub frm_Reservation_ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Sets the window icon from the project resources.
        Me.Icon = My.Resources.Resources.Home_icon '<<<<<<< ใส่ ICon Form

        'Controle TextBox
        Txt_Bil_Re_ID.ReadOnly = True
        ' These boxes cannot be typed in: the customer ID comes from the selection dialog and the
        ' reservation number from genarate_ID_Auto.
        Txt_Cus_ID.ReadOnly = True
        Txt_Home_ID.ReadOnly = True

        ' Without the chk_16 permission the receipt box is unticked and disabled, so Insert_into
        ' never calls Open_Create_invoice for that user.
        If M_permiss.HasPermission("chk_16") Then
            'Check permiss
            CheckEdit_Create_invoice.Text = " ออกใบเสร็จรับเงิน"
            CheckEdit_Create_invoice.Checked = True
            CheckEdit_Create_invoice.Enabled = True
        Else
            CheckEdit_Create_invoice.Text = " ออกใบเสร็จรับเงิน(จำกัดสิทธ์)"
            CheckEdit_Create_invoice.Checked = False
            CheckEdit_Create_invoice.Enabled = False
        End If

        'Controle Datagridview1
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            ' Fixes the width of the first four grid columns. Their values are only a fill weight,
            ' because AutoSizeColumnsMode is Fill.
            .Columns(0).Width = 50
            .Columns(1).Width = 50
            .Columns(2).Width = 50
            .Columns(3).Width = 50
        End With

    End Sub

    ''' <summary>
    ''' btn_Save_Click reads the button caption to choose between insert and edit, so resetting the
    ''' caption here puts the form back in insert mode. Clear_TextBox leaves the reservation number
    ''' alone, which is why it is blanked separately.
    ''' </summary>
    Private Sub frm_Reservation_ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Txt_Bil_Re_ID.Text = ""
        btn_Save.Text = "บันทึกข้อมูล"
        btn_Save.ForeColor = Color.Blue
        Clear_TextBox()
    End Sub

    ''' <summary>
    ''' Opens the customer picker modally; filling Txt_Cus_ID and the name fields is left to that
    ''' dialog.
    ''' </summary>
    Private Sub Txt_Cus_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Cus_ID.ButtonClick
        'Select Customer
        With frm_customer_select
            .Text = "เลือกรายชื่อลูกค้าจอง"
            .ShowDialog()
        End With
    End Sub

    Private Sub Txt_Bil_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Bil_Re_ID.ButtonClick
        genarate_ID_Auto() 'เรียกใช้ ฟังก์ชั่น gennerate auto ID
    End Sub

    ''' <summary>
    ''' Friend, so it can be called from outside this form as well as from the ID box button. On
    ''' failure the box keeps its old text and the error text is shown.
    ''' </summary>
    Friend Sub genarate_ID_Auto()
        Try
            Dim newNumber As String = M_bill_running_number.GenerateNewBillNumber(docType, prefix)
            Txt_Bil_Re_ID.Text = newNumber
        Catch ex As Exception
            M_cd.msg_confirm(" รันหมายเลขผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try

    End Sub

    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        Clear_TextBox()
    End Sub

    ''' <summary>
    ''' Resets the customer, location, remark, number and salesperson fields. The day and price
    ''' boxes go back to "0" and "0.00", which pass the IsNumeric checks in btn_Save_Click; the
    ''' price "0.00" is then stopped by the &lt;= 0 check. The project, property and reservation
    ''' number boxes are not touched.
    ''' </summary>
    Private Sub Clear_TextBox()
        Txt_Cus_ID.Text = ""
        Txt_Cus_Name.Text = ""
        Txt_Cus_add.Text = ""
        Txt_Home_Location.Text = ""
        txt_Remark.Text = ""
        Txt_Number_day1.Text = "0"
        Txt_Number_day2.Text = "0"
        Txt_Price.Text = "0.00"
        Combo_EM_Name.Text = ""
        Lbl_User_EM.Text = "-"
    End Sub

    ''' <summary>
    ''' M_cd.connect runs before each command is built. Callers execute the returned command at
    ''' once, through ExecuteScalar or an adapter.
    ''' </summary>
    Private Function New_Command(ByVal sqlText As String) As SqlCommand
        M_cd.connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            Return New SqlCommand(sqlText, M_cd.Cn)
        Else
            Return New SqlCommand(sqlText, M_cd.Cn2)
        End If
    End Function

    ''' <summary>
    ''' Fills a new table through a disposable adapter. When nothing matches, the table has zero
    ''' rows, and callers that read Rows(0) will throw.
    ''' </summary>
    Private Function Get_DataTable(ByVal cmd As SqlCommand) As DataTable
        Dim DT As New DataTable
        Using DA As New SqlDataAdapter(cmd)
            DA.Fill(DT)
        End Using
        Return DT
    End Function

    ''' <summary>
    ''' Enter is marked handled so the key is not processed further, and focus moves on. Together
    ''' with the next two handlers this forms the chain day1 → day2 → price → save button.
    ''' </summary>
    Private Sub Txt_Number_day1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Number_day1.KeyPress
        'Key Enter
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Txt_Number_day2.Focus()
            Txt_Number_day2.SelectAll()
        End If
    End Sub

    Private Sub Txt_Number_day2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Number_day2.KeyPress
        'Key Enter
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Txt_Price.Focus()
            Txt_Price.SelectAll()
        End If
    End Sub

    Private Sub Txt_Price_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Price.KeyPress
        'Key Enter
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            btn_Save.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Reformats the price when focus leaves the box, e.g. "12500" becomes "12,500.00". Text that
    ''' is not numeric is left as typed so the save checks can report it. The grouped form still
    ''' passes IsNumeric and CDbl when it is saved.
    ''' </summary>
    Private Sub Txt_Price_Leave(sender As Object, e As EventArgs) Handles Txt_Price.Leave
        If IsNumeric(Txt_Price.Text) Then
            Dim number As Double = CDbl(Txt_Price.Text)
            Txt_Price.Text = number.ToString("#,##0.00")
        End If
    End Sub

    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        ' The checks run in order and stop at the first failure, which shows a warning and moves
        ' focus to that field, so only one problem is reported per click.
        If Txt_Bil_Re_ID.Text = "" Then
            M_cd.msg_confirm("กรุณารันเลข ID !", "แจ้งเตือน")
            Txt_Bil_Re_ID.Focus()

        ElseIf Txt_Cus_ID.Text = "" Then
            M_cd.msg_confirm("กรุณา ระบุรหัสสูกค้า !", "แจ้งเตือน")
            Txt_Cus_ID.Focus()

        ElseIf Txt_Home_Name.Text = "" Then
            M_cd.msg_confirm("กรุณา ระบุชื่อทรัพย์สิน !", "แจ้งเตือน")
            Txt_Home_Name.Focus()

        ElseIf Txt_Project_Name.Text = "" Then
            M_cd.msg_confirm("กรุณา ระบุชื่อโครงการ !", "แจ้งเตือน")
            Txt_Project_Name.Focus()

        ElseIf Txt_Home_Detail.Text = "" Then
            M_cd.msg_confirm("กรุณา ระบุประเภททรัพย์สิน !", "แจ้งเตือน")
            Txt_Home_Detail.Focus()

        ElseIf Txt_Home_ID.Text = "" Then
            M_cd.msg_confirm("กรุณา ระบุเลขที่/แปลง !", "แจ้งเตือน")
            Txt_Home_ID.Focus()

        ElseIf Not IsNumeric(Txt_Number_day1.Text) Then
            M_cd.msg_confirm("กรุณา ระบุจำนวนวัน !", "แจ้งเตือน")
            Txt_Number_day1.Focus()

        ElseIf Not IsNumeric(Txt_Number_day2.Text) Then
            M_cd.msg_confirm("กรุณา ระบุจำนวนวัน !", "แจ้งเตือน")
            Txt_Number_day2.Focus()

        ElseIf Not IsNumeric(Txt_Price.Text) Then
            M_cd.msg_confirm("กรุณา ระบุยอดจองให้ถูกต้อง !", "แจ้งเตือน")
            Txt_Price.Focus()

        ElseIf CDbl(Txt_Price.Text) <= 0 Then
            M_cd.msg_confirm("กรุณา ระบุยอดเงินจอง !", "แจ้งเตือน")
            Txt_Price.Focus()

        ElseIf Combo_EM_Name.Text = "" Then
            M_cd.msg_confirm("กรุณาระบชื่อพนักงานขาย !", "แจ้งเตือน")
            Combo_EM_Name.Focus()

        Else
            'Check Table Extra Free
            Dim col_3 As Integer = 0
            Dim col_5 As Integer = 0
            ' Column 3 is the tick box and column 4 the extra's name. Example: three rows, two
            ' ticked, one of those with an empty name gives col_3 = 2 and col_5 = 1, so the
            ' missing-name warning is shown and nothing is saved.
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                If DataGridView1.Rows(i).Cells(3).Value = True Then 'Column check
                    col_3 += 1
                    If DataGridView1.Rows(i).Cells(4).Value = "" Then 'Column Extra_.Name
                        col_5 += 1
                    End If
                End If
            Next
            If col_3 = 0 Then 'No table
                M_cd.msg_confirm("กรุณาเลือกของแถม !", "แจ้งเตือน")
                Exit Sub

            ElseIf col_5 > 0 Then 'Check Name Extra is Nulll
                M_cd.msg_confirm("กรุณาระบุชื่อของแถม !", "แจ้งเตือน")
                Exit Sub
            End If

            ' The button caption chooses insert or edit. A caption that matches neither mode does
            ' nothing after the checks pass.
            If btn_Save.Text = "บันทึกข้อมูล" Then 'Insert
                ' The duplicate number check runs before the confirmation prompt, so a reused
                ' number is refused without asking.
                Dim Cmd_Check As SqlCommand = New_Command("select count (*) from " & tbleName & " where Re_ID=@Re_ID")
                Cmd_Check.Parameters.AddWithValue("Re_ID", Txt_Bil_Re_ID.Text)
                If CInt(Cmd_Check.ExecuteScalar()) > 0 Then
                    M_cd.msg_confirm("เลขการจองซ้ำ คุณไม่สามารถ ID ซ้ำกันได้ !", "แจ้งเตือน")
                    Txt_Bil_Re_ID.Select()
                    Exit Sub
                End If

                Dim Confirm As Integer
                Confirm = M_cd.confirm("คุณต้องการบันทึกข้อมูลการจอง  ใช่หรือไม่ ?", "ยืนยัน")
                If (Confirm = vbNo) Then
                    Exit Sub
                End If

                Insert_into()

            ElseIf btn_Save.Text = "แก้ไขข้อมูล" Then 'Edit
                'Check Cus_ID and Price
                Dim Cmd_Re As SqlCommand = New_Command("SELECT T1.Cus_ID,T1.Re_Price, T2.Bil_Tax_ID FROM TB_Reservation T1 Left join tbl_receipt T2 ON T1.Re_ID=T2.Bil_Tax_SaleID Where T1.Re_ID=@Re_ID")
                ' The WHERE on T1 returns a row whether or not the reservation has a receipt.
                ' The three reads below rely on Rows(0) being present.
                Cmd_Re.Parameters.AddWithValue("Re_ID", Txt_Bil_Re_ID.Text)
                Dim DT_Re As DataTable = Get_DataTable(Cmd_Re)
                ' A reservation with no receipt gives a DBNull Bil_Tax_ID, whose ToString is an
                ' empty string. Update_Table reads that empty value to skip the receipt edit
                ' window.
                Bil_Tax_ID = DT_Re.Rows(0).Item("Bil_Tax_ID").ToString
                Cus_ID_1 = DT_Re.Rows(0).Item("Cus_ID").ToString
                Re_Price_1 = DT_Re.Rows(0).Item("Re_Price").ToString

                ' Compares the stored values with the edited ones. A change of customer or of
                ' amount gets the longer warning about the receipt window; otherwise a plain
                ' confirmation is shown.
                If Cus_ID_1 <> Txt_Cus_ID.Text Or CDbl(Re_Price_1) <> CDbl(Txt_Price.Text) Then
                    Dim Confirm As Integer
                    Confirm = M_cd.msg_confirm_YesNo("กรณีเปลี่ยนชื่อลูกค้า และราคาค่าจอง ระบบจะเปิดหน้าต่างให้แก้ไขใบเสร็จรับเงิน " & vbNewLine & vbNewLine & " คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "แจ้งเตือน")
                    If (Confirm = vbNo) Then
                        Exit Sub
                    End If
                Else
                    Dim Confirm As Integer
                    Confirm = M_cd.confirm("คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน")
                    If (Confirm = vbNo) Then
                        Exit Sub
                    End If
                End If

                Update_Table()

            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the shared M_cd.Sql and M_cd.cmd, overwriting whatever they held before.
    ''' </summary>
    Private Sub Insert_into()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        M_cd.connect()

        M_cd.Sql = "insert into TB_Reservation (Shop_ID,Re_ID,Re_ID2,Re_Date,Cus_ID,PJ_Name,Home_ID,Home_Location,Home_name,Home_Detail,Re_Day1,Re_Day2,Re_Price,Re_Remark,User_EM) values(@Shop_ID,@Re_ID,@Re_ID2,@Re_Date,@Cus_ID,@PJ_Name, @Home_ID,@Home_Location,@Home_name,@Home_Detail,@Re_Day1,@Re_Day2,@Re_Price,@Re_Remark,@User_EM)"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
        M_cd.cmd.Parameters.AddWithValue("Re_ID", Txt_Bil_Re_ID.Text)
        ' Re_ID2 is given the same number as Re_ID.
        M_cd.cmd.Parameters.AddWithValue("Re_ID2", Txt_Bil_Re_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("Re_Date", M_gn.GetdateStart(DateTimePicker1.Value)).ToString()
        M_cd.cmd.Parameters.AddWithValue("Cus_ID", Txt_Cus_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("PJ_Name", Txt_Project_Name.Text)
        M_cd.cmd.Parameters.AddWithValue("Home_ID", Txt_Home_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("Home_Location", Txt_Home_Location.Text)
        M_cd.cmd.Parameters.AddWithValue("Home_name", Txt_Home_Name.Text)
        M_cd.cmd.Parameters.AddWithValue("Home_Detail", Txt_Home_Detail.Text)
        ' The day and price boxes were checked with IsNumeric before this point, so these CDbl
        ' conversions get numeric text, e.g. "12,500.00" becomes 12500.
        M_cd.cmd.Parameters.AddWithValue("Re_Day1", CDbl(Txt_Number_day1.Text))
        M_cd.cmd.Parameters.AddWithValue("Re_Day2", CDbl(Txt_Number_day2.Text))
        M_cd.cmd.Parameters.AddWithValue("Re_Price", CDbl(Txt_Price.Text))
        M_cd.cmd.Parameters.AddWithValue("Re_Remark", txt_Remark.Text)
        M_cd.cmd.Parameters.AddWithValue("User_EM", Lbl_User_EM.Text)

        Dim count1 As Integer = M_cd.cmd.ExecuteNonQuery()
        ' Zero rows affected means the save failed: the warning is shown and none of the follow-up
        ' steps run.
        If count1 = 0 Then
            M_cd.msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        Else
            ' Extras are written only after the reservation row exists, using the same number as
            ' the key.
            Insert_TB_Reservation_Extra_Free()
            'Up data
            If frm_Project_Main_Sale.Visible = True Then
                frm_Project_Main_Sale.Home_Name()
            End If
            If frm_Reservation_list.Visible = True Then
                frm_Reservation_list.Get_Data_To_GridView1()
            End If

            M_cd.msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
            ' The running number is recorded only on the success path, after the success message.
            M_bill_running_number.UpdateBillRunning(tbleName, docType, prefix, Txt_Bil_Re_ID.Text)
            Print_Preview() 'Print Preview Report
            ' The receipt dialog is modal and reads the customer boxes and the saved row, so it
            ' has to run before Clear_TextBox and Close.
            If CheckEdit_Create_invoice.Checked = True Then
                Open_Create_invoice()
            End If
            Clear_TextBox()
            Me.Close()
        End If
    End Sub

    Private Sub Combo_EM_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_EM_Name.SelectedIndexChanged
        ' Focus is called here, not just read: it moves focus to the combo and returns whether
        ' that worked. When it returns False the lookup is skipped.
        If Combo_EM_Name.Focus = True Then
            ' Finds the user whose first and last names, joined by one space, equal the chosen
            ' text. With no match ExecuteScalar returns Nothing, Convert.ToString turns that into
            ' an empty string, and that empty string is saved as User_EM.
            Dim Cmd_User As SqlCommand = New_Command("select Username from tb_User_Account where CONCAT_WS(' ', FirstName, LastName)=@FullName")
            Cmd_User.Parameters.AddWithValue("FullName", Combo_EM_Name.Text)
            Lbl_User_EM.Text = Convert.ToString(Cmd_User.ExecuteScalar())
        End If
    End Sub

    ''' <summary>
    ''' Prepares the receipt form for a new receipt built from the reservation just inserted, then
    ''' shows it modally.
    ''' </summary>
    Private Sub Open_Create_invoice()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        With frm_receipt_create
            .DateTimePicker1.Value = Today
            .Txt_Bil_ID.Enabled = True
            .Combo_EM_Money.Text = Frm_main.Lbl_User_Ful_Name.Text
            'Item TYpe
            .Combo_Type_M.Items.Clear()
            .Combo_Type_M.Items.Add("เงินสด")
            .Combo_Type_M.Items.Add("โอน")
            .Combo_Type_M.Text = "เงินสด"
            'Item Vat
            .Combo_Type_Vat.Items.Clear()
            .Combo_Type_Vat.Items.Add("ราคารวมภาษี")
            .Combo_Type_Vat.Items.Add("ราคาไม่รวมภาษี")
            .Combo_Type_Vat.Text = "ราคารวมภาษี"

            .Txt_Cus_ID.Text = Txt_Cus_ID.Text
            .Txt_CusName.Text = Txt_Cus_Name.Text
            .Txt_CusAdd.Text = Txt_Cus_add.Text

            'Combo_Book_Name
            M_cd.Sql = "select Distinct (Book_Name+' '+Book_Loca)as Book_Name from TB_Book_Bank Where Book_Status='เปิดใช้' AND Activate1='1' Order by Book_Name ASC"
            M_cd.cmd_excuteComboBoxAndListBox(.Combo_Book_Name)

            ' Reads the reservation back from the database rather than from the boxes, so the row
            ' must already be saved. Rows(0) throws if it is not.
            Dim Cmd_Teb As SqlCommand = New_Command("SELECT * FROM TB_Reservation Where Re_ID=@Re_ID")
            Cmd_Teb.Parameters.AddWithValue("Re_ID", Txt_Bil_Re_ID.Text)
            Dim DT_Teb As DataTable = Get_DataTable(Cmd_Teb)
            Dim TextProject_Home As String = "ค่าจอง-มัดจำ (" & DT_Teb.Rows(0).Item("PJ_Name").ToString & " " & DT_Teb.Rows(0).Item("Home_name").ToString & " " & DT_Teb.Rows(0).Item("Home_Detail").ToString & ")"
            ' The price string is converted implicitly to Double. Example: a stored 50000 puts
            ' "50,000.00" into both the unit price cell and the net cell.
            Dim PriceRes As Double = DT_Teb.Rows(0).Item("Re_Price").ToString

            ' เข้า fromcrete เพมใบเสร็จ
            With frm_receipt_create
                .Txt_Bil_ID_Form_Service.Text = DT_Teb.Rows(0).Item("Re_ID").ToString
                .Txt_Bil_ID_Form_Service.Enabled = False

                With .DataGridView1
                    'Clear Datagridview
                    .Rows.Clear()
                    'Create one line
                    Dim i As Integer
                    ' The grid was just cleared, so i is 0. The single line gets number 1,
                    ' quantity 1.00, unit "-", discount 0.00 and net equal to price.
                    i = .Rows.Count
                    .Rows.Add()
                    .Rows(i).Height = 30
                    'Write datagridview in one line
                    .Rows(i).Cells(2).Value = CInt(i + 1)
                    .Rows(i).Cells(3).Value = TextProject_Home
                    .Rows(i).Cells(4).Value = "1.00"
                    .Rows(i).Cells(5).Value = "-"
                    .Rows(i).Cells(6).Value = PriceRes.ToString("#,##0.00")
                    .Rows(i).Cells(7).Value = "0.00"
                    .Rows(i).Cells(8).Value = PriceRes.ToString("#,##0.00")
                End With
                ' Recomputes the receipt totals from the grid that was just filled.
                .Calcurator_Gridview()
            End With
            ' The receipt form's own number generator gives the new receipt its number, and the
            ' caption puts that form in insert mode.
            .genarate_ID_Auto()
            'Open Form
            .btn_Save.Text = "บันทึกข้อมูล"
            .btn_Save.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Mirrors Insert_into, but updates by shop and number. The WHERE also matches Shop_ID, so a
    ''' row stored under another shop affects zero rows and the failure message is shown.
    ''' </summary>
    Private Sub Update_Table()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        M_cd.connect()

        M_cd.Sql = "Update " & tbleName & " Set Re_ID2=@Re_ID2,Re_Date=@Re_Date,Cus_ID=@Cus_ID,PJ_Name=@PJ_Name, Home_ID=@Home_ID,Home_Location=@Home_Location,Home_name=@Home_name,Home_Detail=@Home_Detail,Re_Day1=@Re_Day1,Re_Day2=@Re_Day2,Re_Price=@Re_Price,Re_Remark=@Re_Remark,User_EM=@User_EM Where Shop_ID=@Shop_ID AND Re_ID=@Re_ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
        M_cd.cmd.Parameters.AddWithValue("Re_ID", Txt_Bil_Re_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("Re_ID2", Txt_Bil_Re_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("Re_Date", M_gn.GetdateStart(DateTimePicker1.Value)).ToString()
        M_cd.cmd.Parameters.AddWithValue("Cus_ID", Txt_Cus_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("PJ_Name", Txt_Project_Name.Text)
        M_cd.cmd.Parameters.AddWithValue("Home_ID", Txt_Home_ID.Text)
        M_cd.cmd.Parameters.AddWithValue("Home_Location", Txt_Home_Location.Text)
        M_cd.cmd.Parameters.AddWithValue("Home_name", Txt_Home_Name.Text)
        M_cd.cmd.Parameters.AddWithValue("Home_Detail", Txt_Home_Detail.Text)
        M_cd.cmd.Parameters.AddWithValue("Re_Day1", CDbl(Txt_Number_day1.Text))
        M_cd.cmd.Parameters.AddWithValue("Re_Day2", CDbl(Txt_Number_day2.Text))
        M_cd.cmd.Parameters.AddWithValue("Re_Price", CDbl(Txt_Price.Text))
        M_cd.cmd.Parameters.AddWithValue("Re_Remark", txt_Remark.Text)
        M_cd.cmd.Parameters.AddWithValue("User_EM", Lbl_User_EM.Text)

        Dim count1 As Integer = M_cd.cmd.ExecuteNonQuery()
        If count1 = 0 Then
            M_cd.msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        Else
            ' Extras are replaced, not merged: Insert_TB_Reservation_Extra_Free deletes the old
            ' set before inserting the ticked rows.
            Insert_TB_Reservation_Extra_Free()
            'Up data
            If frm_Project_Main_Sale.Visible = True Then
                frm_Project_Main_Sale.Home_Name()
            End If
            If frm_Reservation_list.Visible = True Then
                frm_Reservation_list.Get_Data_To_GridView1()
            End If

            M_cd.msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
            Print_Preview() 'Print Preview Report
            ' This check uses the customer and price read before the update. The receipt edit
            ' window opens only when one of them changed and the reservation has a receipt.
            If (Cus_ID_1 <> Txt_Cus_ID.Text Or CDbl(Re_Price_1) <> CDbl(Txt_Price.Text)) And Bil_Tax_ID <> "" Then 'Use Value Check Edit
                ' This must run before Clear_TextBox, because it copies the customer boxes into
                ' the receipt form.
                Open_Bil_invoice_Edit()
            End If
            Clear_TextBox()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Passes the current reservation number to M_bil.Fuc_Print_Re.
    ''' </summary>
    Private Sub Print_Preview()
        M_bil.Fuc_Print_Re(Txt_Bil_Re_ID.Text)
    End Sub

    ''' <summary>
    ''' Loads the receipt found by Bil_Tax_ID into frm_receipt_create for editing. The shop and
    ''' customer are inner-joined, so a receipt lacking either match returns no row and Rows(0)
    ''' throws.
    ''' </summary>
    Private Sub Open_Bil_invoice_Edit()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        With frm_receipt_create
            ' isnull turns a missing bank book into empty strings. The combo text then becomes a
            ' single space.
            Dim Cmd_Teb As SqlCommand = New_Command("Select T1.* , T2.Shop_Name,T2.Shop_Address,T2.Shop_Address2 , T3.* , isnull(T4.Book_Name,'')as Book_Name,isnull(T4.Book_Loca,'')as Book_Loca from tbl_receipt T1 inner join tb_Shop T2 ON T1.Bil_Tax_Shop_ID=T2.Shop_ID inner join tb_Customer T3 ON T1.Bil_Tax_CusID=T3.CS_ID Left join TB_Book_Bank T4 ON T1.Bil_Book_ID=T4.Book_ID Where T1.Bil_Tax_ID=@Bil_Tax_ID")
            Cmd_Teb.Parameters.AddWithValue("Bil_Tax_ID", Bil_Tax_ID)
            Dim DT_Teb As DataTable = Get_DataTable(Cmd_Teb)
            .Txt_Bil_ID.Text = DT_Teb.Rows(0).Item("Bil_Tax_ID").ToString
            .DateTimePicker1.Value = CDate(DT_Teb.Rows(0).Item("Bil_Tax_Date").ToString)
            .Txt_Shop_ID.Text = DT_Teb.Rows(0).Item("Bil_Tax_Shop_ID").ToString
            .Txt_Shop_Name.Text = DT_Teb.Rows(0).Item("Shop_Name").ToString
            .Txt_Shop_Add.Text = DT_Teb.Rows(0).Item("Shop_Address").ToString & " " & DT_Teb.Rows(0).Item("Shop_Address2").ToString
            .Txt_Bil_ID_Form_Service.Text = DT_Teb.Rows(0).Item("Bil_Tax_SaleID").ToString
            .Txt_Bil_ID_Form_Service.Enabled = False
            'Item TYpe
            .Combo_Type_M.Items.Clear()
            .Combo_Type_M.Items.Add("เงินสด")
            .Combo_Type_M.Items.Add("โอน")
            .Combo_Type_M.Text = DT_Teb.Rows(0).Item("Bil_Tax_Type_Sale").ToString
            'Item Vat
            .Combo_Type_Vat.Items.Clear()
            .Combo_Type_Vat.Items.Add("ราคารวมภาษี")
            .Combo_Type_Vat.Items.Add("ราคาไม่รวมภาษี")
            .Combo_Type_Vat.Text = DT_Teb.Rows(0).Item("Bil_Tax_Type_VatName").ToString
            .Combo_Vat_Persen.Text = CDbl(DT_Teb.Rows(0).Item("Bil_Tax_Vat_Persen")).ToString("#,##0.00")
            .Txt_Remark.Text = DT_Teb.Rows(0).Item("Bil_Tax_Remark").ToString
            .Combo_EM_Money.Text = DT_Teb.Rows(0).Item("Bil_Tax_EM_Money").ToString
            ' The customer comes from this form's edited boxes, not from the stored receipt, so
            ' the receipt window shows the new customer.
            .Txt_Cus_ID.Text = Txt_Cus_ID.Text
            .Txt_CusName.Text = Txt_Cus_Name.Text
            .Txt_CusAdd.Text = Txt_Cus_add.Text

            'Frm_receipt_ad_Pay_Check
            With frm_receipt_ad_Pay_Check
                .Combo_Bank_Name.Text = DT_Teb.Rows(0).Item("Bil_Tax_BankName").ToString
                .Combo_Bank_NameSub.Text = DT_Teb.Rows(0).Item("Bil_Tax_BankNameSub").ToString
                .Txt_Number_CheckID.Text = DT_Teb.Rows(0).Item("Bil_Tax_NumberCheck").ToString
                .DateTimePicker1_Check.Value = CDate(DT_Teb.Rows(0).Item("Bil_Tax_DateCheck").ToString)
            End With

            'Combo_Book_Name
            M_cd.Sql = "select Distinct (Book_Name+' '+Book_Loca)as Book_Name from TB_Book_Bank Where Book_Status='เปิดใช้' AND Activate1='1' Order by Book_Name ASC"
            M_cd.cmd_excuteComboBoxAndListBox(.Combo_Book_Name)
            .Combo_Book_Name.Text = DT_Teb.Rows(0).Item("Book_Name").ToString & " " & DT_Teb.Rows(0).Item("Book_Loca").ToString
            .Lbl_Book_ID.Text = DT_Teb.Rows(0).Item("Bil_Book_ID").ToString

            With .DataGridView1
                'รายการ Datagridview 
                Dim Cmd_Detail As SqlCommand = New_Command("Select * from tbl_receipt TIV inner join tbl_receipt_detail TIVS ON TIV.Bil_Tax_ID=TIVS.BilS_Tax_ID Where TIV.Bil_Tax_ID=@Bil_Tax_ID")
                Cmd_Detail.Parameters.AddWithValue("Bil_Tax_ID", Bil_Tax_ID)
                Dim DTS As DataTable = Get_DataTable(Cmd_Detail)
                'Clear Datagridview
                .Rows.Clear()
                'Create one line
                For k As Integer = 0 To DTS.Rows.Count - 1
                    System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
                    .Rows.Add()
                    .Rows(k).Height = 30
                    'Write datagridview in one line
                    .Rows(k).Cells(2).Value = k + 1
                    .Rows(k).Cells(3).Value = DTS.Rows(k).Item("BilS_Prd_Name").ToString
                    .Rows(k).Cells(4).Value = CDbl(DTS.Rows(k).Item("BilS_Qty")).ToString("#,##0.00")
                    .Rows(k).Cells(5).Value = DTS.Rows(k).Item("BilS_Prd_Unit").ToString
                    .Rows(k).Cells(6).Value = CDbl(DTS.Rows(k).Item("BilS_Price")).ToString("#,##0.00")
                    .Rows(k).Cells(7).Value = CDbl(DTS.Rows(k).Item("BilS_Discount")).ToString("#,##0.00")
                    .Rows(k).Cells(8).Value = CDbl(DTS.Rows(k).Item("BilS_PriceNet")).ToString("#,##0.00")
                Next
            End With
            'Sum datagridview
            .Calcurator_Gridview()

            ' The receipt number is locked and the red edit caption switches the receipt form to
            ' update mode.
            .Txt_Bil_ID.Enabled = False
            'Open Form
            .btn_Save.Text = "แก้ไขข้อมูล"
            .btn_Save.ForeColor = Color.Red
            .ShowDialog()
        End With
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' A click on a header row or header column gives an index of -1 and is ignored.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then
            Exit Sub
        End If

        With DataGridView1
            Dim Max_Row As Integer = .Rows.Count
            Try
                If .Columns(e.ColumnIndex).HeaderText = "เพิ่ม" Then
                    With frm_Re_Extra_Free
                        .ShowDialog()
                    End With

                ElseIf .Columns(e.ColumnIndex).HeaderText = "ลบ" Then
                    ' Deleting only happens while more than one row exists, so the last row cannot
                    ' be removed. The row removed is CurrentRow, and the remaining rows are then
                    ' renumbered from 1 in column 2.
                    If Max_Row > 1 Then
                        'Remove Rows
                        .Rows.RemoveAt(.CurrentRow.Index)
                        'ReDisplay No.
                        For k As Integer = 0 To (.Rows.Count - 1)
                            .Rows(k).Cells(2).Value = k + 1
                        Next
                        'Sum Total Price_All
                        Datagridview_Sum_Price()
                    End If
                End If
            Catch ex As Exception

            End Try
        End With
    End Sub

    ''' <summary>
    ''' Friend, so it can be called from outside this form. It totals grid column 5, the same column
    ''' saved as Extra_Price; e.g. 1234.5 is shown as "1,234.50".
    ''' </summary>
    Friend Sub Datagridview_Sum_Price()
        Dim SumCol7 As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 5)
        Dim PriceFormat As String = "###,###,##0.00"
        Txt_Total_Price.Text = "ยอดรวมของแถม :          " & Format(SumCol7, PriceFormat)
    End Sub

    ''' <summary>
    ''' Shared by Insert_into and Update_Table. Errors while deleting are ignored and the insert
    ''' runs anyway.
    ''' </summary>
    Private Sub Insert_TB_Reservation_Extra_Free()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        'Insert And Delete TB_Reservation_Extra_Free
        Dim Cmd_Count As SqlCommand = New_Command("select count (*) from TB_Reservation_Extra_Free Where Re_ID=@Re_ID")
        Cmd_Count.Parameters.AddWithValue("Re_ID", Txt_Bil_Re_ID.Text)
        If CInt(Cmd_Count.ExecuteScalar()) > 0 Then
            'Delete
            Try
                Dim Cmd_Delete As SqlCommand = New_Command("delete from TB_Reservation_Extra_Free Where Re_ID=@Re_ID")
                Cmd_Delete.Parameters.AddWithValue("Re_ID", Txt_Bil_Re_ID.Text)
                Cmd_Delete.ExecuteNonQuery()
            Catch ex As Exception

            End Try
        End If

        'Insert TB_Reservation_Extra_Free
        Try
            M_cd.connect()
            With DataGridView1
                For i As Integer = 0 To .Rows.Count - 1
                    ' Only ticked rows are stored, with the name from column 4 and the price from
                    ' column 5 converted by CDbl.
                    If .Rows(i).Cells(3).Value = True Then

                        M_cd.Sql = "insert into TB_Reservation_Extra_Free (Re_ID,Extra_Free,Extra_Price) values(@Re_ID,@Extra_Free,@Extra_Price)"
                        If My.Settings.Swicht_ConnectionString_Control = "" Then
                            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
                        Else
                            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
                        End If
                        M_cd.cmd.Parameters.Clear()
                        M_cd.cmd.Parameters.AddWithValue("Re_ID", Txt_Bil_Re_ID.Text)
                        M_cd.cmd.Parameters.AddWithValue("Extra_Free", .Rows(i).Cells(4).Value)
                        M_cd.cmd.Parameters.AddWithValue("Extra_Price", CDbl(.Rows(i).Cells(5).Value))
                        M_cd.cmd.ExecuteNonQuery()

                    End If
                Next
            End With
        Catch ex As Exception
            ' An error stops the loop, but rows inserted before it stay. The message is shown and
            ' the caller still goes on with its success steps.
            M_cd.msg_confirm("ไม่สามารถบันทึกข้อมูล TB_Reservation_Extra_Free ได้ ! " & ex.Message, "แจ้งเตือน")
        End Try


    End Sub

End Class
