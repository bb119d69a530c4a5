' Runs the money-entry form's save workflow for income, expense and quotation entries. It checks
' the typed shop, account-book and customer names against the database, checks the item grid,
' totals it and asks the user to confirm. It then writes the bill, either as a fresh insert or as
' a delete followed by a re-insert, checks that the bill number exists afterwards and prints the
' chosen document. Each query is assigned to the shared Sql variable just before a cmd_excute...
' call, so those two lines must stay in that order. The grey placeholder handlers and
' Clear_TextBox share the same placeholder strings, so a change to one must be made in both.
Imports System.ComponentModel
Partial Public Class frm_Save_Money
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Resets the whole entry form after a successful save. It is Friend, so other code in the
    ''' project can call it too. The placeholder texts it writes must match the strings tested in
    ''' the Leave and GotFocus handlers below, or those handlers stop treating the boxes as empty.
    ''' </summary>
    Friend Sub Clear_TextBox()
        Combo_ShopName.Text = ""
        Combo_BookName.Text = ""
        Combo_CusName.Text = ""

        ' Clearing the book list leaves Combo_BookName empty until something refills it.
        Combo_BookName.Items.Clear()
        Txt_Group.Clear()
        Txt_Detail.Clear()
        Txt_Qty.Text = "1.00"
        Txt_Unit.Clear()
        Txt_Price.Text = "0.00"
        Txt_Remark.Clear()
        Txt_Remark_Bil.Clear()
        Combo_EmCheck.Text = ""
        Txt_Total_Qty.Text = "0.00"
        Txt_Total_Price.Text = "0.00"
        DataGridView1.Rows.Clear()
        ' Each box with a placeholder is first cleared and then refilled with grey placeholder
        ' text, the same state its Leave handler produces for an empty box.
        Txt_Group.Text = "กลุ่มประเภท"
        Txt_Group.ForeColor = Color.Gray
        Txt_Detail.Clear()
        Txt_Detail.Text = "รายการ"
        Txt_Detail.ForeColor = Color.Gray
        Txt_Qty.Text = "1.00"
        Txt_Unit.Clear()
        Txt_Unit.Text = "หน่วยนับ"
        Txt_Unit.ForeColor = Color.Gray
        Txt_Price.Text = "0.00"
        Txt_Remark.Clear()
        Txt_Remark.Text = "หมายเหตุ"
        Txt_Remark.ForeColor = Color.Gray
        Lbl_Shop_ID.Text = ""
        Txt_Shop_Name.Text = ""
        Txt_Shop_Add.Text = ""

        Txt_Book_ID.Text = ""
        Txt_BookName.Text = ""
        Lbl_Cus_ID.Text = ""
        Txt_CusName.Text = ""
        Txt_CusAdd.Text = ""
        ' The IDs shown here are filled again by the save handlers from database lookups, so
        ' clearing them here does no harm.
        GroupBox1.Visible = False

        ' "-" is the neutral default for the bank fields, and the online-payment check in
        ' Btn_Save_Click_1 rejects it just as it rejects an empty string.
        Combo_Approve.Text = "-"
        Txt_M_BankName.Text = "-"
        Txt_M_BookNumber.Text = "-"
        Combo_M_BookName.Text = "-"

        ' Payment method falls back to cash, so the next save passes the check that at least one
        ' method is ticked.
        Chk_Cash.Checked = True
        Chk_Oln.Checked = False
        Chk_Check_credit.Checked = False

        Txt_Bil_ID_Print.Text = ""


    End Sub

    ''' <summary>
    ''' Reformats the price with thousands separators and two decimals when focus leaves the box,
    ''' for example 1234.5 becomes 1,234.50.
    ''' </summary>
    Private Sub Txt_Price_Leave(sender As Object, e As EventArgs) Handles Txt_Price.Leave


        Try
            ' Implicit String-to-Double conversion; text that cannot be converted throws, the
            ' empty Catch swallows the error, and the box keeps whatever the user typed.
            Dim vv As Double = Txt_Price.Text
            Txt_Price.Text = vv.ToString("#,##0.00")

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Placeholder pattern: an empty box gets the grey hint text back, and a box already showing
    ''' the hint is recoloured grey. Any real entry keeps the black colour set on focus.
    ''' </summary>
    Private Sub Txt_Group_Leave(sender As Object, e As EventArgs) Handles Txt_Group.Leave
        If Txt_Group.Text = "กลุ่มประเภท" Then
            Txt_Group.ForeColor = Color.Gray
        ElseIf Txt_Group.Text = "" Then
            Txt_Group.Text = "กลุ่มประเภท"
            Txt_Group.ForeColor = Color.Gray
        End If
    End Sub

    ''' <summary>
    ''' On focus the hint text is removed so the user types into an empty box; real text is only
    ''' switched to black.
    ''' </summary>
    Private Sub Txt_Group_GotFocus(sender As Object, e As EventArgs) Handles Txt_Group.GotFocus
        If Txt_Group.Text = "กลุ่มประเภท" Then
            Txt_Group.Clear()
            Txt_Group.ForeColor = Color.Black
        Else
            Txt_Group.ForeColor = Color.Black
        End If
    End Sub

    Private Sub Txt_Detail_Leave(sender As Object, e As EventArgs) Handles Txt_Detail.Leave
        If Txt_Detail.Text = "รายการ" Then
            Txt_Detail.ForeColor = Color.Gray
        ElseIf Txt_Detail.Text = "" Then
            Txt_Detail.Text = "รายการ"
            Txt_Detail.ForeColor = Color.Gray
        End If
    End Sub

    Private Sub Txt_Detail_GotFocus(sender As Object, e As EventArgs) Handles Txt_Detail.GotFocus
        If Txt_Detail.Text = "รายการ" Then
            Txt_Detail.Clear()
            Txt_Detail.ForeColor = Color.Black
        Else
            Txt_Detail.ForeColor = Color.Black
        End If
    End Sub

    Private Sub Txt_Unit_Leave(sender As Object, e As EventArgs) Handles Txt_Unit.Leave
        If Txt_Unit.Text = "หน่วยนับ" Then
            Txt_Unit.ForeColor = Color.Gray
        ElseIf Txt_Unit.Text = "" Then
            Txt_Unit.Text = "หน่วยนับ"
            Txt_Unit.ForeColor = Color.Gray
        End If
    End Sub

    Private Sub Txt_Unit_GotFocus(sender As Object, e As EventArgs) Handles Txt_Unit.GotFocus
        If Txt_Unit.Text = "หน่วยนับ" Then
            Txt_Unit.Clear()
            Txt_Unit.ForeColor = Color.Black
        Else
            Txt_Unit.ForeColor = Color.Black
        End If
    End Sub

    Private Sub Txt_Remark_Leave(sender As Object, e As EventArgs) Handles Txt_Remark.Leave
        If Txt_Remark.Text = "หมายเหตุ" Then
            Txt_Remark.ForeColor = Color.Gray
        ElseIf Txt_Remark.Text = "" Then
            Txt_Remark.Text = "หมายเหตุ"
            Txt_Remark.ForeColor = Color.Gray
        End If
    End Sub

    Private Sub Txt_Remark_GotFocus(sender As Object, e As EventArgs) Handles Txt_Remark.GotFocus
        If Txt_Remark.Text = "หมายเหตุ" Then
            Txt_Remark.Clear()
            Txt_Remark.ForeColor = Color.Black
        Else
            Txt_Remark.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Quotation printing is offered only while the form is in income mode; in any other mode the
    ''' menu item is disabled each time the menu opens.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        If Txt_Type_M.Text = "บันทึกรายรับ" Then
            Btn_Quotation_Save_Preview.Enabled = True

        Else
            Btn_Quotation_Save_Preview.Enabled = False
        End If

    End Sub

    Private Sub Btn_Save_ArrowButtonClick(sender As Object, e As EventArgs) Handles Btn_Save.ArrowButtonClick

        ' Opens the menu directly below the split button, offset by the button's height.
        ContextMenuStrip1.Show(Btn_Save, 0, Btn_Save.Height)

    End Sub

    ''' <summary>
    ''' Saves the income entry and prints it as a quotation. It runs the same lookup and grid checks
    ''' as Btn_Save_Click_1 but skips the payment-method and duplicate-number checks, and it does
    ''' not check that the insert succeeded.
    ''' </summary>
    Private Sub Btn_Quotation_Save_Preview_Click(sender As Object, e As EventArgs) Handles Btn_Quotation_Save_Preview.Click

        ' Bil_Status is set before anything else, so even a failed lookup below leaves it as
        ' "Quotation".
        Bil_Status = "Quotation"
        ' Looks up the shop by its exact name. Single quotes are doubled so a name such as O'Neil
        ' stays inside the SQL literal. The first matching row supplies the ID.
        Sql = "select Shop_ID from tb_Shop where Shop_Name='" & Combo_ShopName.Text.Replace("'", "''") & "'"
        Dim dt_Shop_ID As DataTable = cmd_excuteTeDataTable()
        If dt_Shop_ID.Rows.Count = 0 Then
            Combo_ShopName.Focus()
            Combo_ShopName.SelectAll()
            msg_confirm("ไม่พบข้อมูล ชื่อร้าน !" & vbNewLine & vbNewLine & "หรือคุณสามารถเพิ่มข้อมูลใหม่", "แจ้งเตือน")
        Else

            ' Only the first row is used; if several shops share a name, the others are ignored.
            Lbl_Shop_ID.Text = dt_Shop_ID.Rows(0)("Shop_ID").ToString

            ' Resolves the account book name to its Book_Number, again taking the first distinct
            ' match.
            Sql = "select DISTINCT Book_Number from tb_Book_ACC where Book_Acc='" & Combo_BookName.Text.Replace("'", "''") & "'"
            Dim dt_Book_ID As DataTable = cmd_excuteTeDataTable()
            If dt_Book_ID.Rows.Count = 0 Then
                Combo_BookName.Focus()
                Combo_BookName.SelectAll()
                msg_confirm("ไม่พบข้อมูล ชื่อสมุดบัญชี !" & vbNewLine & vbNewLine & "หรือคุณสามารถเพิ่มข้อมูลใหม่", "แจ้งเตือน")
            Else
                Txt_Book_ID.Text = dt_Book_ID.Rows(0)("Book_Number").ToString

                ' Customers are matched on Cus_Name_Last, which is the field the customer combo
                ' text is compared against.
                Sql = "select DISTINCT Cus_ID from Tb_Customer where Cus_Name_Last='" & Combo_CusName.Text.Replace("'", "''") & "'"
                Dim dt_Cus_ID As DataTable = cmd_excuteTeDataTable()
                If dt_Cus_ID.Rows.Count = 0 Then
                    Combo_CusName.Focus()
                    Combo_CusName.SelectAll()
                    msg_confirm("ไม่พบข้อมูล ชื่อลูกค้า  !" & vbNewLine & vbNewLine & "หรือคุณสามารถเพิ่มข้อมูลใหม่", "แจ้งเตือน")
                Else
                    Lbl_Cus_ID.Text = dt_Cus_ID.Rows(0)("Cus_ID").ToString

                    ' An empty grid stops the save. Otherwise each row must have values in cells
                    ' 3, 4 and 6; the message names them as group, item and unit. A cell holding
                    ' an empty string passes this check; only Nothing fails it.
                    With DataGridView1
                        If .Rows.Count = 0 Then
                            msg_confirm("ยังไม่มีรายการข้อมูล !" & vbNewLine & vbNewLine & "กรุณาเพิ่มรายการ", "แจ้งเตือน")
                            Exit Sub
                        Else
                            Dim No As Integer = .Rows.Count - 1
                            For i = 0 To No Step 1
                                If .Rows(i).Cells(3).Value Is Nothing Or .Rows(i).Cells(4).Value Is Nothing Or .Rows(i).Cells(6).Value Is Nothing Then
                                    msg_confirm("ไม่พบข้อมูลในรายการ !" & vbNewLine & vbNewLine & "กรุณากรอกข้อมูลในบันทัด ( กลุ่มประเภท - รายการ - หน่วยนับ )", "แจ้งเตือน")

                                    Exit Sub
                                End If
                                ' Cell 10 gets an empty string instead of Nothing, so code that
                                ' reads every row later gets a string there.
                                If .Rows(i).Cells(10).Value Is Nothing Then .Rows(i).Cells(10).Value = ""

                            Next
                        End If

                    End With

                    ' Totals are recalculated after validation and before the confirmation dialog.
                    Call Calcultor_Total()

                    ' Declining the dialog leaves the form and the database untouched.
                    If confirm("คุณต้องการบันทึกข้อมูลและพิมพ์ (ใบเสนอราคา)  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub

                    ' The button caption selects the mode: the first caption inserts a new income
                    ' record, the edit caption replaces an existing one. With any other caption
                    ' nothing is written, but printing and clearing still run.
                    If Btn_Save.Text = "บันทึกข้อมูล(รายรับ)" Then
                        Insert_Data_RCV()
                    ElseIf Btn_Save.Text = "แก้ใขข้อมูล(รายรับ)" Then
                        ' A Chk_10 value of "0" blocks edits before anything is deleted.
                        If Chk_10 = "0" Then
                            msg_confirm("คุณไม่ได้รับสิทธิ์ในการแก้ใขข้อมูล !", "แจ้งเตือน")
                            Exit Sub
                        End If
                        ' An edit deletes every tb_Book_ACC row with this bill number and then
                        ' inserts the grid again, so the grid becomes the complete new content of
                        ' the bill.
                        Sql = "delete from tb_Book_ACC where Number='" & Txt_Bil_ID.Text.Replace("'", "''") & "'"
                        Call cmd_excuteNonquery()
                        Insert_Data_RCV()
                    End If

                    ' Only two layouts are possible here: the 80 mm label, or Print_Preview2 for
                    ' every other combo choice.
                    If Combo_Print_Bil_RCV.Text = "Label80mm" Then
                        Print_Preview_Label80mm()

                    Else
                        Print_Preview2()

                    End If

                    ' After printing, the form is reset and genarate_Grp_Prd_ID runs for the next
                    ' entry.
                    Call Clear_TextBox()
                    genarate_Grp_Prd_ID()
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Main save for income and expense. It runs lookups, grid checks, payment checks,
    ''' duplicate-number handling, confirmation, insert or replace, a check that the write happened,
    ''' refreshes of other open forms, and printing.
    ''' </summary>
    Private Sub Btn_Save_Click_1(sender As Object, e As EventArgs) Handles Btn_Save.Click
        If Txt_Type_M.Text = "บันทึกรายรับ" Then
            ' If Txt_Type_M matches neither mode, Bil_Status keeps whatever value it held before.
            Bil_Status = "Receipt"

        ElseIf Txt_Type_M.Text = "บันทึกรายจ่าย" Then
            Bil_Status = "Payment"
        End If
        ' The shop, book and customer lookups and the grid check follow the same rules as in the
        ' quotation handler; each failure focuses the combo, selects its text and stops.
        Sql = "select Shop_ID from tb_Shop where Shop_Name='" & Combo_ShopName.Text.Replace("'", "''") & "'"
        Dim dt_Shop_ID As DataTable = cmd_excuteTeDataTable()
        If dt_Shop_ID.Rows.Count = 0 Then
            Combo_ShopName.Focus()
            Combo_ShopName.SelectAll()
            msg_confirm("ไม่พบข้อมูล ชื่อร้าน !" & vbNewLine & vbNewLine & "หรือคุณสามารถเพิ่มข้อมูลใหม่", "แจ้งเตือน")
        Else

            Lbl_Shop_ID.Text = dt_Shop_ID.Rows(0)("Shop_ID").ToString

            Sql = "select DISTINCT Book_Number from tb_Book_ACC where Book_Acc='" & Combo_BookName.Text.Replace("'", "''") & "'"
            Dim dt_Book_ID As DataTable = cmd_excuteTeDataTable()
            If dt_Book_ID.Rows.Count = 0 Then
                Combo_BookName.Focus()
                Combo_BookName.SelectAll()
                msg_confirm("ไม่พบข้อมูล ชื่อสมุดบัญชี !" & vbNewLine & vbNewLine & "หรือคุณสามารถเพิ่มข้อมูลใหม่", "แจ้งเตือน")
            Else
                Txt_Book_ID.Text = dt_Book_ID.Rows(0)("Book_Number").ToString

                Sql = "select DISTINCT Cus_ID from Tb_Customer where Cus_Name_Last='" & Combo_CusName.Text.Replace("'", "''") & "'"
                Dim dt_Cus_ID As DataTable = cmd_excuteTeDataTable()
                If dt_Cus_ID.Rows.Count = 0 Then
                    Combo_CusName.Focus()
                    Combo_CusName.SelectAll()
                    msg_confirm("ไม่พบข้อมูล ชื่อลูกค้า  !" & vbNewLine & vbNewLine & "หรือคุณสามารถเพิ่มข้อมูลใหม่", "แจ้งเตือน")
                Else
                    Lbl_Cus_ID.Text = dt_Cus_ID.Rows(0)("Cus_ID").ToString
                    ''--------------------ไม่มีข้อมูลในบันทัด
                    With DataGridView1
                        If .Rows.Count = 0 Then
                            msg_confirm("ยังไม่มีรายการข้อมูล !" & vbNewLine & vbNewLine & "กรุณาเพิ่มรายการ", "แจ้งเตือน")
                            Exit Sub
                        Else
                            Dim No As Integer = .Rows.Count - 1
                            For i = 0 To No Step 1
                                If .Rows(i).Cells(3).Value Is Nothing Or .Rows(i).Cells(4).Value Is Nothing Or .Rows(i).Cells(6).Value Is Nothing Then
                                    msg_confirm("ไม่พบข้อมูลในรายการ !" & vbNewLine & vbNewLine & "กรุณากรอกข้อมูลในบันทัด ( กลุ่มประเภท - รายการ - หน่วยนับ )", "แจ้งเตือน")

                                    Exit Sub
                                End If
                                If .Rows(i).Cells(10).Value Is Nothing Then .Rows(i).Cells(10).Value = ""

                            Next
                        End If

                    End With

                    ''--------------------คำนวณจำนวน และ ผลรวม
                    Call Calcultor_Total()

                    ''--------------------------------------------เช็คการชำระ  - บัญชีธนาคาร
                    If Chk_Cash.Checked = False And Chk_Oln.Checked = False And Chk_Check_credit.Checked = False Then
                        ' No payment method ticked: the payment page is shown and the save stops.
                        NavigationFrame2.SelectedPage = NavigationPage5
                        msg_confirm("กรุณาเช็คบ๊อกเลือการชำระโดย...!", "แจ้งเตือน")
                        Exit Sub
                    Else
                        ' Online payment needs both a bank name and an account number that are
                        ' neither empty nor the "-" default written by Clear_TextBox.
                        If Chk_Oln.Checked = True Then
                            NavigationFrame2.SelectedPage = NavigationPage5
                            If Txt_M_BankName.Text = "" Or Txt_M_BankName.Text = "-" Then
                                msg_confirm("กรุณาระบุชื่อธนาคาร...!", "แจ้งเตือน")
                                Exit Sub
                            ElseIf Txt_M_BookNumber.Text = "" Or Txt_M_BookNumber.Text = "-" Then
                                msg_confirm("กรุณาระบุชื่อเลขบัญชีธนาคาร...!", "แจ้งเตือน")
                                Exit Sub
                            End If

                            If Chk_Oln.Checked = False Then
                                If Combo_BookName.Text = "" Or Combo_BookName.Text = "-" Then
                                    msg_confirm("กรุณาระบุเลขบัญชีธนาคาร...!", "แจ้งเตือน")
                                    Exit Sub
                                End If
                            End If
                        End If

                        ' Gets the date from the database server, formatted yyMMdd, so new bill
                        ' numbers use the server's clock and not the workstation's.
                        Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd')as YMD"
                        Dim dt_YMD As DataTable = cmd_excuteTeDataTable()
                        ' YMD is used only when a duplicate bill number has to be replaced below.
                        Dim YMD As String = dt_YMD.Rows(0)("YMD")

                        ''--------------------บันทึกข้อมูลใหม่
                        If (Btn_Save.Text = "บันทึกข้อมูล(รายรับ)" Or Btn_Save.Text = "บันทึกข้อมูล(รายจ่าย)") Then
                            ' Before a new insert, checks whether this bill number is already in
                            ' use.
                            Sql = "select count(Number) from tb_Book_ACC where Number='" & Txt_Bil_ID.Text.Replace("'", "''") & "'"
                            If cmd_excuteScalar() > 0 Then
                                Try
                                    ' Takes the part after the first '-' in each Number, for
                                    ' example 000042 from a number shaped like 210601-000042, and
                                    ' picks the highest. The ordering is on the text, so it
                                    ' depends on every suffix having the same zero-padded width.
                                    Sql = "select Top(1) SUBSTRING(Number,CHARINDEX('-',Number)+1,10)as Maxid from tb_Book_ACC Order by Maxid DESC"
                                    Dim max As Integer = cmd_excuteScalar()
                                    ' With a highest suffix of 000042, runid becomes 43 and the
                                    ' proposed number is YMD-000043 after padding to six digits.
                                    Dim runid As Integer = max + 1
                                    If confirm("หมายเลข " & Txt_Bil_ID.Text & " มีอยู่แล้ว ( ซ้ำ ) ระบบจะทำการรันเลขใหม่เป็น ( " & YMD & "-" & runid.ToString.PadLeft(6, "0") & " ) เพื่อบันทึกข้อมูล คุณต้องการดำเนินการต่อไป  ใช่หรือไม่ !", "ยืนยัน") = vbNo Then Exit Sub
                                    Txt_Bil_ID.Text = YMD & "-" & runid.ToString.PadLeft(6, "0")
                                Catch ex As Exception
                                    msg_confirm("ระบบรันหมายเลขผิดพลาด  ! รูปแบบตัวอย่าง( 210601-000000 ) " & ex.Message, "แจ้งเตือน")
                                    Exit Sub
                                End Try
                            End If

                            ' Final confirmation comes after any renumbering, so the user sees the
                            ' final bill number before anything is written.
                            If confirm("คุณต้องการ " & Btn_Save.Text & "  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                                Exit Sub
                            End If

                            ' Income entries go through Insert_Data_RCV and expense entries
                            ' through Insert_Data_Pay.
                            If Txt_Type_M.Text = "บันทึกรายรับ" Then
                                Insert_Data_RCV()
                            ElseIf Txt_Type_M.Text = "บันทึกรายจ่าย" Then
                                Insert_Data_Pay()
                            End If

                            ' Success is judged only by whether any row with the bill number now
                            ' exists; a failed insert shows the error message below, and the form
                            ' is left as it was.
                            Sql = "select count(Number) from tb_Book_ACC where Number='" & Txt_Bil_ID.Text.Replace("'", "''") & "'"
                            If cmd_excuteScalar() > 0 Then
                                ' Each related form is refreshed only while it is visible, so a
                                ' hidden form shows fresh data only after it reloads itself.
                                If frm_Calendar.Visible = True Then
                                    Call frm_Calendar.DisplayCurrentDate()
                                End If
                                If frm_Save_Money_List.Visible = True Then
                                    Call frm_Save_Money_List.Search_Data_Datagridview1()
                                End If
                                If frm_Detail_List.Visible = True Then
                                    Call frm_Detail_List.Search_Data_Datagridview1()
                                End If

                                ' Line_Post_Message runs only after a successful new insert, not
                                ' after an edit.
                                Call Line_Post_Message()

                                msg_ok("บันทึกข้อมูลสำเร็จ", "สำเร็จ")
                                ' Income entries can print the voucher, the receipt or the 80 mm
                                ' label; expense entries are limited to the voucher or the label,
                                ' and the receipt choice prints nothing for them.
                                If Combo_Print_Bil_RCV.Text <> "ไม่พิมพ์บิล" Then
                                    If Txt_Type_M.Text = "บันทึกรายรับ" Then
                                        If Combo_Print_Bil_RCV.Text = "ใบสำคัญรับ-จ่าย" Then
                                            Print_Preview1()
                                        ElseIf Combo_Print_Bil_RCV.Text = "ใบเสร็จรับเงิน" Then
                                            Print_Preview2()

                                        ElseIf Combo_Print_Bil_RCV.Text = "Label80mm" Then
                                            Print_Preview_Label80mm()

                                        End If

                                    Else
                                        If Combo_Print_Bil_RCV.Text = "ใบสำคัญรับ-จ่าย" Then
                                            Print_Preview1()
                                        ElseIf Combo_Print_Bil_RCV.Text = "Label80mm" Then
                                            Print_Preview_Label80mm()
                                        End If
                                    End If
                                End If
                                ' A new entry clears the form and keeps it open, ready for the
                                ' next bill.
                                Call Clear_TextBox()
                                Call genarate_Grp_Prd_ID()
                            Else
                                msg_confirm("บันทึกไม่สำเร็จ !", "แจ้งเตือน")
                            End If

                        ElseIf (Btn_Save.Text = "แก้ใขข้อมูล(รายรับ)" Or Btn_Save.Text = "แก้ใขข้อมูล(รายจ่าย)") Then
                            ' Edits need permission: a Chk_10 value of "0" stops the save before
                            ' the confirmation dialog.
                            If Chk_10 = "0" Then
                                msg_confirm("คุณไม่ได้รับสิทธิ์ในการแก้ใขข้อมูล !", "แจ้งเตือน")
                                Exit Sub
                            Else
                                If confirm("คุณต้องการ  " & Btn_Save.Text & "  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                                    Exit Sub
                                End If
                                ' As in the quotation handler, an edit deletes every row of the
                                ' bill and re-inserts the grid under the same Txt_Bil_ID.
                                Sql = "delete from tb_Book_ACC where Number='" & Txt_Bil_ID.Text.Replace("'", "''") & "'"
                                Call cmd_excuteNonquery()

                                If Txt_Type_M.Text = "บันทึกรายรับ" Then
                                    Insert_Data_RCV()
                                ElseIf Txt_Type_M.Text = "บันทึกรายจ่าย" Then
                                    Insert_Data_Pay()
                                End If

                                ' The same existence check confirms that the re-insert wrote at
                                ' least one row.
                                Sql = "select count(Number) from tb_Book_ACC where Number='" & Txt_Bil_ID.Text.Replace("'", "''") & "'"
                                If cmd_excuteScalar() > 0 Then
                                    If frm_Calendar.Visible = True Then
                                        Call frm_Calendar.DisplayCurrentDate()
                                    End If

                                    If frm_Save_Money_List.Visible = True Then
                                        Call frm_Save_Money_List.Search_Data_Datagridview1()
                                    End If
                                    If frm_Detail_List.Visible = True Then
                                        Call frm_Detail_List.Search_Data_Datagridview1()
                                    End If


                                    msg_ok("แก้ใขข้อมูลสำเร็จ", "สำเร็จ")
                                    If Combo_Print_Bil_RCV.Text <> "ไม่พิมพ์บิล" Then
                                        If Txt_Type_M.Text = "บันทึกรายรับ" Then
                                            If Combo_Print_Bil_RCV.Text = "ใบสำคัญรับ-จ่าย" Then
                                                Print_Preview1()
                                            ElseIf Combo_Print_Bil_RCV.Text = "ใบเสร็จรับเงิน" Then
                                                Print_Preview2()
                                            ElseIf Combo_Print_Bil_RCV.Text = "Label80mm" Then
                                                Print_Preview_Label80mm()
                                            End If
                                        Else
                                            If Combo_Print_Bil_RCV.Text = "ใบสำคัญรับ-จ่าย" Then
                                                Print_Preview1()
                                            ElseIf Combo_Print_Bil_RCV.Text = "Label80mm" Then
                                                Print_Preview_Label80mm()

                                            End If
                                        End If

                                    End If

                                    ' A successful edit clears the form and closes it, unlike a
                                    ' new entry, which leaves the form open.
                                    Call Clear_TextBox()
                                    Me.Close()

                                Else
                                    msg_confirm("แก้ใขไม่สำเร็จ !", "แจ้งเตือน")
                                End If
                            End If

                        End If
                    End If
                End If

            End If

        End If

    End Sub

End Class
