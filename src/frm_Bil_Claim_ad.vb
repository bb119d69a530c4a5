' Runs a form that records a claim and its material and labour lines, with each claim keyed by
' shop and claim number. Grid edits and deletions call Datagridview_Sum_Price, which reformats
' each line and stores the column totals in fields. btn_Save_Click checks the header and the
' lines, then uses the save button's caption to choose Insert_into or Update_Table. Both write the
' header first and then call Insert_TB_Claim_Sub, which replaces all stored lines and reports
' through sub_Saved. On success the form refreshes any open list forms, prints the claim and
' closes.
Imports System.Data.SqlClient
Imports System.ComponentModel

Public Class frm_Bil_Claim_ad
    Dim MaxID As Integer = 0
    Dim tbleName As String = "TB_Claim"
    Dim docType As String = "ใบเคลมค่าใช้จ่าย"
    Dim prefix As String = "CL"
    ''' <summary>
    ''' These three totals are set only by Datagridview_Sum_Price, and the header insert and update
    ''' send Total_Price and Total_PriceSV as they are, so the totals must be recalculated after the
    ''' last grid change.
    ''' </summary>
    Dim Total_Price As Double
    Dim Total_PriceSV As Double
    Dim Total_PriceNet As Double
    ''' <summary>
    ''' Insert_TB_Claim_Sub sets this flag; callers read it right after the call to decide whether
    ''' to finish or stop.
    ''' </summary>
    Dim sub_Saved As Boolean
    ''' <summary>
    ''' Public so other forms can set these; FormClosing clears both.
    ''' </summary>
    Public user_EM As String
    Public user_EM_SV As String


    Private Sub frm_Bil_Claim_ad_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = My.Resources.Home_icon
        Txt_Bil_CL_ID.ReadOnly = True
        Txt_Bil_IF_ID.ReadOnly = True
        Txt_Cus_ID.ReadOnly = True
        Txt_DL_ID.ReadOnly = True
        txt_User_SV_Name.ReadOnly = True

        With DataGridView1
            .Font = New System.Drawing.Font("Tahoma", 10, System.Drawing.FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 10, System.Drawing.FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .Columns(0).Width = 40
            .Columns(1).Width = 40
            .Columns(2).Width = 40
        End With

        With DataGridView2
            .Font = New System.Drawing.Font("Tahoma", 10, System.Drawing.FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 10, System.Drawing.FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .Columns(0).Width = 50
        End With

    End Sub

    ''' <summary>
    ''' Clears the dealer fields and the two Public user names when the form closes.
    ''' </summary>
    Private Sub frm_Bil_Claim_ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Txt_DL_ID.Text = ""
        Txt_DL_Name.Text = ""
        Txt_DL_Add.Text = ""
        user_EM = ""
        user_EM_SV = ""
    End Sub
    ''' <summary>
    ''' The new number goes only into the text box. The running counter is advanced by
    ''' UpdateBillRunning after a successful insert, so a failed or cancelled save does not consume
    ''' it here.
    ''' </summary>
    Friend Sub genarate_ID_Auto()
        Try
            Dim id As String = M_bill_running_number.GenerateNewBillNumber(docType, prefix)
            Txt_Bil_CL_ID.Text = id   ' แสดงใน TextBox
        Catch ex As Exception
            M_cd.msg_confirm(" รันหมายเลขผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    ''' <summary>
    ''' Txt_DL_ID is read-only, so its value is not typed into the box; this button sets the
    ''' dialog's caption and opens it modally.
    ''' </summary>
    Private Sub Txt_DL_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_DL_ID.ButtonClick
        With frm_Dealer_Select
            .Text = "เลือกเจ้าหนี้เพื่อจ่ายการเคลม"
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' A RowIndex or ColumnIndex of -1 means a header was clicked, and both are ignored. The
    ''' clicked column's header text decides whether to open the product dialog or delete a row. Any
    ''' exception ends the handler without a message.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex >= 0 Then
            If e.ColumnIndex >= 0 Then
                With DataGridView1
                    Dim numrows As Integer = .Rows.Count
                    Try
                        If .Columns(e.ColumnIndex).HeaderText = "เพิ่ม" Then
                            With frm_Prd_Claim
                                .ShowDialog()
                            End With
                        ElseIf .Columns(e.ColumnIndex).HeaderText = "ลบ" Then
                            ' Deleting is refused when only one row is left, so the grid never
                            ' becomes empty. With CellSelect mode, CurrentRow is the row of the
                            ' clicked cell.
                            If numrows > 1 Then
                                .Rows.RemoveAt(.CurrentRow.Index)
                                Dim nuew_numrow As Integer = .Rows.Count - 1
                                ' Renumbers column 2 from 1 so the sequence has no gaps: if the
                                ' second of three rows is deleted, the remaining two become 1 and
                                ' 2. The totals are then recalculated.
                                For n = 0 To nuew_numrow
                                    .Rows(n).Cells(2).Value = n + 1
                                Next
                                Datagridview_Sum_Price()
                            End If
                        End If
                    Catch ex As Exception
                        Exit Sub
                    End Try
                End With
            End If
        End If
    End Sub


    Private Sub Combo_EM_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_EM_Name.SelectedIndexChanged
        ' Focus() moves focus to the combo and returns whether that worked; the lookup runs only
        ' when it does.
        If Combo_EM_Name.Focus Then
            ' Finds the username whose first and last names, joined by one space, match the
            ' selected text. Single quotes are doubled so they stay inside the SQL literal.
            Sql = "select Username from tb_User_Account where CONCAT_WS(' ', FirstName, LastName)='" & Replace(Combo_EM_Name.Text, "'", "''") & "'"
            user_EM = cmd_excuteScalar()
        End If
    End Sub
    ''' <summary>
    ''' Turns the username in user_EM_SV back into a display name. That name is what Insert_into and
    ''' Update_Table save as User_SV.
    ''' </summary>
    Friend Sub get_user_EM_SV_Name()
        Sql = "select CONCAT_WS(' ', FirstName, LastName) from tb_User_Account where Username='" & Replace(user_EM_SV, "'", "''") & "'"
        txt_User_SV_Name.Text = cmd_excuteScalar()
    End Sub

    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        Datagridview_Sum_Price()
    End Sub

    ''' <summary>
    ''' Updates each line whose quantity, price and labour price are all numeric, and skips other
    ''' lines. The cells are rewritten as "#,##0.00" text, which IsNumeric and CDbl still accept on
    ''' the next run. For example, qty 2, price 150 and labour 50 give cell 9 = "300.00", cell 10 =
    ''' "100.00" and cell 11 = "400.00".
    ''' </summary>
    Friend Sub Datagridview_Sum_Price()
        Dim Total_To_Price As Double

        With DataGridView1
            Dim numrows As Integer = .Rows.Count - 1
            For n = 0 To numrows
                If IsNumeric(.Rows(n).Cells(5).Value) And IsNumeric(.Rows(n).Cells(7).Value) And IsNumeric(.Rows(n).Cells(8).Value) Then
                    Dim Qty As Double = .Rows(n).Cells(5).Value
                    Dim price As Double = Qty * .Rows(n).Cells(7).Value
                    Dim priceSV As Double = Qty * .Rows(n).Cells(8).Value
                    .Rows(n).Cells(5).Value = Qty.ToString("#,##0.00")
                    .Rows(n).Cells(7).Value = CDbl(.Rows(n).Cells(7).Value).ToString("#,##0.00")
                    .Rows(n).Cells(8).Value = CDbl(.Rows(n).Cells(8).Value).ToString("#,##0.00")
                    .Rows(n).Cells(9).Value = price.ToString("#,##0.00")
                    .Rows(n).Cells(10).Value = priceSV.ToString("#,##0.00")
                    ' This is the total for this one line (material plus labour), not a running
                    ' total.
                    Total_To_Price = price + priceSV
                    .Rows(n).Cells(11).Value = Total_To_Price.ToString("#,##0.00")
                End If
            Next
        End With

        ' Columns 9, 10 and 11 are totalled into the fields that the save methods read.
        ' Total_PriceNet is used only for the display below.
        Total_Price = Sum_Column_DataGridView(DataGridView1, 9)
        Total_PriceSV = Sum_Column_DataGridView(DataGridView1, 10)
        Total_PriceNet = Sum_Column_DataGridView(DataGridView1, 11)

        Dim fm As String = "###,###,##0.00"
        Txt_Total_Price.Text = "รวมค่าวัสดุ :      " & Format(Total_Price, fm)
        Txt_Total_PriceSV.Text = "รวมค่าช่าง :      " & Format(Total_PriceSV, fm)
        Txt_Total_PriceNet.Text = "ยอดรวมสุทธิ :      " & Format(Total_PriceNet, fm)
    End Sub

    ''' <summary>
    ''' Checks run in order and stop at the first failure: claim number, customer, dealer, then the
    ''' lines.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If Txt_Bil_CL_ID.Text = "" Then
            msg_confirm("กรุณารันเลข ID !", "แจ้งเตือน")
            Txt_Bil_CL_ID.Focus()
            Exit Sub
        ElseIf Txt_Cus_ID.Text = "" Then
            msg_confirm("กรุณา ระบุรหัสสูกค้า !", "แจ้งเตือน")
            Txt_Cus_ID.Focus()
            Exit Sub
        ElseIf Txt_DL_ID.Text = "" Then
            msg_confirm("กรุณา ระบุเจ้าหนี้ !", "แจ้งเตือน")
            Txt_DL_ID.Focus()
            Exit Sub
        End If

        Dim numrows_check_date As Integer = 0
        Dim numrows_main As Integer = 0
        With DataGridView1
            Dim numrows As Integer = .Rows.Count - 1
            For n = 0 To numrows
                ' Only lines with a material group in column 3 count. A counted line with a
                ' non-numeric quantity, price or labour price is flagged, and the current cell
                ' moves to its name cell, so the last such line ends up selected.
                If .Rows(n).Cells(3).Value <> "" Then
                    If Not IsNumeric(.Rows(n).Cells(5).Value) Or Not IsNumeric(.Rows(n).Cells(7).Value) Or Not IsNumeric(.Rows(n).Cells(8).Value) Then
                        numrows_check_date += 1
                        .CurrentCell = .Rows(n).Cells(4)
                    End If
                    numrows_main += 1
                End If
            Next
        End With
        If numrows_main = 0 Then
            msg_confirm("กรุณาเพิ่มวัสดุ/ค่าช่างบริการ !", "แจ้งเตือน")
            Exit Sub
        End If
        If numrows_check_date > 0 Then
            msg_confirm("กรุณา จำนวน ราคา ให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        End If

        ' The button caption chooses the mode. One caption inserts a new claim; the other updates
        ' an existing one.
        If btn_Save.Text = "บันทึกข้อมูล" Then
            ' This duplicate check does not filter by shop, so a claim number used in any shop
            ' blocks the insert.
            Sql = "select count (*) from TB_Claim where CL_ID='" & Replace(Txt_Bil_CL_ID.Text, "'", "''") & "'"
            If cmd_excuteScalar() > 0 Then
                msg_confirm("เลขใบเคลมซ้ำ คุณไม่สามารถบันทัก ID ซ้ำกันได้ !", "แจ้งเตือน")
                Txt_Bil_CL_ID.Select()
                Exit Sub
            Else
                If confirm("คุณต้องการบันทึกข้อมูลการเคลม  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
                Insert_into()
            End If
        ElseIf btn_Save.Text = "แก้ไขข้อมูล" Then
            If confirm(" คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            Update_Table()
        End If

    End Sub

    ''' <summary>
    ''' The header goes in first and the lines after it. The running number is advanced only after
    ''' both succeed, so a failed save leaves the counter unchanged.
    ''' </summary>
    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor
        connect()
        Sql = "insert into TB_Claim (Shop_ID,CL_ID,CL_Date,IF_ID,Cus_ID,DL_ID,PJ_ID,Home_ID,CL_Remark,User_EM,User_SV,Total_Price,Total_PriceSV) values(@Shop_ID,@CL_ID,@CL_Date,@IF_ID,@Cus_ID,@DL_ID,@PJ_ID, @Home_ID,@CL_Remark,@User_EM,@User_SV,@Total_Price,@Total_PriceSV)"
        ' An empty setting selects connection Cn; any other value selects Cn2. Every command in
        ' this form follows the same rule.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        ' Parameter names are given without "@"; SqlClient matches them to the @ placeholders in
        ' the SQL.
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
        cmd.Parameters.AddWithValue("CL_ID", Txt_Bil_CL_ID.Text)
        cmd.Parameters.AddWithValue("CL_Date", GetdateStart(DateTimePicker1.Value)).ToString()
        cmd.Parameters.AddWithValue("IF_ID", Txt_Bil_IF_ID.Text)
        cmd.Parameters.AddWithValue("Cus_ID", Txt_Cus_ID.Text)
        cmd.Parameters.AddWithValue("DL_ID", Txt_DL_ID.Text)
        cmd.Parameters.AddWithValue("PJ_ID", Txt_PJ_ID.Text)
        cmd.Parameters.AddWithValue("Home_ID", Txt_Home_ID.Text)
        cmd.Parameters.AddWithValue("Total_Price", Total_Price)
        cmd.Parameters.AddWithValue("Total_PriceSV", Total_PriceSV)
        cmd.Parameters.AddWithValue("CL_Remark", txt_Remark.Text)
        cmd.Parameters.AddWithValue("User_EM", Combo_EM_Name.Text)
        cmd.Parameters.AddWithValue("User_SV", txt_User_SV_Name.Text)

        ' Zero affected rows means the header was not stored, so the lines are not attempted.
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        End If
        Insert_TB_Claim_Sub()
        If Not sub_Saved Then
            ' The header is removed again, so the claim is not left without its lines and Save
            ' can be retried under the same number.
            connect()
            cmd = New SqlCommand("delete from TB_Claim_Sub Where Shop_ID=@Shop_ID AND CL_ID=@CL_ID; delete from TB_Claim Where Shop_ID=@Shop_ID AND CL_ID=@CL_ID", If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
            cmd.Parameters.AddWithValue("CL_ID", Txt_Bil_CL_ID.Text)
            cmd.ExecuteNonQuery()
            Exit Sub
        End If
        ' Open list forms are reloaded so they show the new claim without being reopened.
        If frm_Bil_infrom_Lits.Visible Then frm_Bil_infrom_Lits.Get_Data_To_GridView1()
        If frm_Bil_Claim_List.Visible Then frm_Bil_Claim_List.Get_Data_To_GridView1()
        msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
        UpdateBillRunning(tbleName, docType, prefix, Txt_Bil_CL_ID.Text)
        Fuc_Print_CL(Txt_Bil_CL_ID.Text)
        Me.Close()
    End Sub
    ''' <summary>
    ''' Matches on both shop and claim number. Zero affected rows means no such claim exists for
    ''' this shop, and the lines are then left untouched.
    ''' </summary>
    Private Sub Update_Table()
        Cursor.Current = Cursors.WaitCursor
        connect()
        Sql = "Update TB_Claim Set CL_Date=@CL_Date,IF_ID=@IF_ID,Cus_ID=@Cus_ID,DL_ID=@DL_ID,PJ_ID=@PJ_ID, Home_ID=@Home_ID,CL_Remark=@CL_Remark,User_EM=@User_EM,User_SV=@User_SV,Total_Price=@Total_Price,Total_PriceSV=@Total_PriceSV Where Shop_ID=@Shop_ID AND CL_ID=@CL_ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
        cmd.Parameters.AddWithValue("CL_ID", Txt_Bil_CL_ID.Text)
        cmd.Parameters.AddWithValue("CL_Date", GetdateStart(DateTimePicker1.Value)).ToString()
        cmd.Parameters.AddWithValue("IF_ID", Txt_Bil_IF_ID.Text)
        cmd.Parameters.AddWithValue("Cus_ID", Txt_Cus_ID.Text)
        cmd.Parameters.AddWithValue("DL_ID", Txt_DL_ID.Text)
        cmd.Parameters.AddWithValue("PJ_ID", Txt_PJ_ID.Text)
        cmd.Parameters.AddWithValue("Home_ID", Txt_Home_ID.Text)
        cmd.Parameters.AddWithValue("Total_Price", Total_Price)
        cmd.Parameters.AddWithValue("Total_PriceSV", Total_PriceSV)
        cmd.Parameters.AddWithValue("CL_Remark", txt_Remark.Text)
        cmd.Parameters.AddWithValue("User_EM", Combo_EM_Name.Text)
        cmd.Parameters.AddWithValue("User_SV", txt_User_SV_Name.Text)

        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        End If
        ' The lines are replaced as a whole. If this fails, the method returns without the success
        ' message or the print, and the form stays open.
        Insert_TB_Claim_Sub()
        If Not sub_Saved Then Exit Sub
        If frm_Bil_Claim_List.Visible Then frm_Bil_Claim_List.Get_Data_To_GridView1()
        msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
        Fuc_Print_CL(Txt_Bil_CL_ID.Text)
        Me.Close()
    End Sub

    ''' <summary>
    ''' sub_Saved is cleared first, so every early exit below reports failure to the caller.
    ''' </summary>
    Private Sub Insert_TB_Claim_Sub()
        Cursor.Current = Cursors.WaitCursor
        sub_Saved = False
        ' Existing lines for this claim and shop are deleted before the grid rows are written.
        ' That makes both insert and edit a full replacement, and repeated saves do not create
        ' duplicate lines.
        Sql = "select count (*) from TB_Claim_Sub Where CL_ID='" & Replace(Txt_Bil_CL_ID.Text, "'", "''") & "' AND Shop_ID='" & Replace(Frm_main.Lbl_ShopID.Text, "'", "''") & "'"
        If cmd_excuteScalar() > 0 Then
            Try
                Sql = "delete from TB_Claim_Sub Where CL_ID='" & Replace(Txt_Bil_CL_ID.Text, "'", "''") & "' AND Shop_ID='" & Replace(Frm_main.Lbl_ShopID.Text, "'", "''") & "'"
                ' A negative result from the delete stops the method, and sub_Saved stays False.
                If cmd_excuteNonquery() < 0 Then
                    Exit Sub
                End If
            Catch ex As Exception
                msg_confirm("ไม่สามารถบันทึกข้อมูล TB_Claim_Sub ได้ ! " & ex.Message, "แจ้งเตือน")
                Exit Sub
            End Try
        End If

        ' Each line is inserted with its own command. If one insert throws, earlier lines stay
        ' stored; on the insert path the caller then deletes the lines and the header.
        Try
            connect()
            With DataGridView1
                Dim numrows As Integer = .Rows.Count - 1
                For n = 0 To numrows
                    ' Rows are written when column 3 (material group) is non-empty. CDbl accepts
                    ' the "#,##0.00" text left by the sum routine.
                    If .Rows(n).Cells(3).Value <> "" Then
                        Sql = "insert into TB_Claim_Sub (Shop_ID,CL_ID,Prd_Group,Prd_Name,Prd_Qty,Prd_Unit,Prd_Price,Prd_PriceSV) values(@Shop_ID,@CL_ID,@Prd_Group,@Prd_Name,@Prd_Qty,@Prd_Unit,@Prd_Price,@Prd_PriceSV)"
                        If My.Settings.Swicht_ConnectionString_Control = "" Then
                            cmd = New SqlCommand(Sql, Cn)
                        Else
                            cmd = New SqlCommand(Sql, Cn2)
                        End If
                        cmd.Parameters.Clear()
                        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
                        cmd.Parameters.AddWithValue("CL_ID", Txt_Bil_CL_ID.Text)
                        cmd.Parameters.AddWithValue("Prd_Group", .Rows(n).Cells(3).Value)
                        cmd.Parameters.AddWithValue("Prd_Name", .Rows(n).Cells(4).Value)
                        cmd.Parameters.AddWithValue("Prd_Qty", CDbl(.Rows(n).Cells(5).Value))
                        cmd.Parameters.AddWithValue("Prd_Unit", .Rows(n).Cells(6).Value)
                        cmd.Parameters.AddWithValue("Prd_Price", CDbl(.Rows(n).Cells(7).Value))
                        cmd.Parameters.AddWithValue("Prd_PriceSV", CDbl(.Rows(n).Cells(8).Value))
                        cmd.ExecuteNonQuery()
                    End If
                Next
            End With
            ' Reached only when every qualifying row was inserted without an exception.
            sub_Saved = True
        Catch ex As Exception
            msg_confirm("ไม่สามารถบันทึกข้อมูล TB_Claim_Sub ได้ ! " & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try

    End Sub
End Class
