' Records a cancellation of a house reservation and, once approved, deletes the sale, contract,
' installment, receipt and reservation records that hang off it. The save button's caption picks
' the mode: the insert path stores a new TB_Cancle_Bil row under the ID built by genarate_ID_Auto,
' and the approval path runs Confirm_Cancle. Every statement goes through the shared Sql, cmd, Cn
' and Cn2 members. The connection setting decides whether a command is bound to Cn or to Cn2.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.BandedGrid

Public Class frm_Cancle_ad
    ''' <summary>
    ''' Holds the numeric part of the last generated cancel ID, which is kept between the two
    ''' branches of genarate_ID_Auto.
    ''' </summary>
    Dim Maxid As Integer
    Private Sub frm_Cancle_ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' The customer and cancel IDs are filled in by code, never typed by the user.
        Txt_Cus_ID.ReadOnly = True
        Txt_CL_ID.ReadOnly = True
    End Sub

    ''' <summary>
    ''' Clears only the reason and remark boxes, so the ID and price fields keep their values if the
    ''' form is shown again.
    ''' </summary>
    Private Sub frm_Cancle_ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Txt_Cancle_Detail.Text = ""
        txt_Remark.Text = ""
    End Sub

    ''' <summary>
    ''' Builds the next cancel ID as server date, then "-CL", then a six-digit counter. The counter
    ''' is global: it takes the highest last-six-characters value across every existing ID and
    ''' ignores the date prefix.
    ''' </summary>
    Friend Sub genarate_ID_Auto()
        Try
            ' An aggregate with no GROUP BY always returns exactly one row, so Rows(0) exists even
            ' when the table is empty. The date comes from the server clock, formatted under the
            ' 'TH' culture.
            Sql = "select TOP(1) count(RowsID)as RowsID, Format(Getdate(),'yyMMdd','TH')as yyMMdd from TB_Cancle_Bil"
            Dim dt0 = cmd_excuteTeDataTable()
            If dt0.Rows(0).Item("RowsID") > 0 Then
                ' Right(CL_ID,6) is text, but because every counter is zero-padded to six digits,
                ' sorting the text descending gives the numeric maximum.
                Sql = "select TOP(1) Right(CL_ID,6)as MaxID from TB_Cancle_Bil Order by MaxID DESC"
                Dim dt = cmd_excuteTeDataTable()
                ' The column is looked up as "Maxid" although the alias is "MaxID"; DataTable
                ' column names are case-insensitive. Late binding turns text such as "000041" into
                ' 41, so Maxid becomes 42.
                Maxid = dt.Rows(0).Item("Maxid") + 1
                ' Continuing the example, the ID becomes e.g. "670315-CL000042".
                Txt_CL_ID.Text = dt0.Rows(0).Item("yyMMdd").ToString & "-" & "CL" & Maxid.ToString.PadLeft(6, "0")
            Else
                Maxid = 1
                Txt_CL_ID.Text = dt0.Rows(0).Item("yyMMdd").ToString & "-" & "CL" & "000001"
            End If
        Catch ex As Exception
            msg_confirm(" รันหมายเลขผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub


    Private Sub Clear_TextBox()
        Txt_Cancle_Detail.Text = ""
        txt_Remark.Text = ""
    End Sub

    ''' <summary>
    ''' connect() runs first. An empty connection setting selects Cn, and any other value selects
    ''' Cn2.
    ''' </summary>
    Private Function New_Command(ByVal query As String) As SqlClient.SqlCommand
        connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            Return New SqlClient.SqlCommand(query, Cn)
        Else
            Return New SqlClient.SqlCommand(query, Cn2)
        End If
    End Function

    Private Function Exec_NonQuery_ID(ByVal query As String, ByVal id As String) As Integer
        cmd = New_Command(query)
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("ID", id)
        Return cmd.ExecuteNonQuery()
    End Function

    Private Function Get_Table_ID(ByVal query As String, ByVal id As String) As DataTable
        cmd = New_Command(query)
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("ID", id)
        Dim dt As New DataTable
        Using da As New SqlClient.SqlDataAdapter(cmd)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If Txt_Cancle_Detail.Text = "" Then
            msg_confirm("กรุณาระบุเหตุผลการยกเลิก !", "แจ้งเตือน")
            Txt_Cancle_Detail.Focus()
            Exit Sub
        End If
        ' The caption decides the mode: the save caption inserts a pending cancellation, and the
        ' approval caption executes it.
        If btn_Save.Text = "บันทึกข้อมูล" Then
            Sql = "select count (*) from TB_Cancle_Bil where CL_ID=@ID"
            cmd = New_Command(Sql)
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("ID", Txt_CL_ID.Text)
            ' Rejects an ID that already exists, for example one taken by another user after
            ' genarate_ID_Auto ran.
            If cmd.ExecuteScalar() > 0 Then
                msg_confirm("เลขยกเลิกซ้ำ คุณไม่สามารถ ID ซ้ำกันได้ ! กดปุ่มรันเลขใหม่อีกครั้ง", "แจ้งเตือน")
                Txt_CL_ID.Select()
                Exit Sub
            Else
                If confirm("คุณต้องการบันทึกใบยกเลิก  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
                Insert_into()
            End If
        ElseIf btn_Save.Text = "อนุมัติการยกเลิก" Then
            If confirm("คุณต้องการอนุมัติการยกเลิก  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
            Confirm_Cancle()
        End If
    End Sub

    ''' <summary>
    ''' Inserts the cancellation without a status value. The message shown afterwards says it still
    ''' needs approval by an authorised user.
    ''' </summary>
    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor
        connect()
        Sql = "insert into TB_Cancle_Bil (CL_ID,CL_date,Cus_ID,H_ID ,Re_ID,CL_Detail,CL_Price,CL_Remark) values(@CL_ID,@CL_date,@Cus_ID,@H_ID,@Re_ID,@CL_Detail,@CL_Price,@CL_Remark)"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("CL_ID", Txt_CL_ID.Text)
        cmd.Parameters.AddWithValue("CL_date", GetdateStart(DateTimePicker1.Value)).ToString
        cmd.Parameters.AddWithValue("Cus_ID", Txt_Cus_ID.Text)
        cmd.Parameters.AddWithValue("H_ID", Txt_Home_ID.Text)
        cmd.Parameters.AddWithValue("Re_ID", Lbl_Re_ID.Text)
        cmd.Parameters.AddWithValue("CL_Detail", Txt_Cancle_Detail.Text)
        ' CDbl needs numeric price text; otherwise an exception is raised before the insert runs.
        cmd.Parameters.AddWithValue("CL_Price", CDbl(Txt_Price_Cancle.Text))
        cmd.Parameters.AddWithValue("CL_Remark", txt_Remark.Text)
        '--------------------
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            ' Refreshes the sale and cancel-list forms only if they are open, then reopens the
            ' cancel bill view through Frm_main.
            If frm_Project_Main_Sale.Visible Then frm_Project_Main_Sale.Home_Name()
            If frm_Cancle_List.Visible Then frm_Cancle_List.Get_Data_To_GridView1()
            msg_ok("บันทึกข้อมูล สำเร็จ" & vbNewLine & vbNewLine & "จะต้องได้รับการยืนยันจากผู้มีอำนาจอีกครั้ง !", "สำเร็จ")
            Frm_main.Open_Cancle_Bill()
            Clear_TextBox()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Deletes child rows before their parents: receipt details, then the receipt header, then the
    ''' owning document. It works through the closed sale, then the contract and its installments,
    ''' then the reservation's own receipt and the reservation. Text_Alert collects the names of the
    ''' documents removed. Each statement runs on its own, so deletions that finished stay in place
    ''' if a later step fails.
    ''' </summary>
    Private Sub Confirm_Cancle()
        Cursor.Current = Cursors.WaitCursor
        Dim Text_Alert As String = ""
        '-------เช็ค ID บ้าน ว่าใส่ขายแล้วหรือยัง ถ้าใส่ขายแล้วต้องยกเลิกการขาย
        Sql = String.Format("select isnull(T5.S_Bil_ID,'')AS S_Bil_ID,isnull(T4.Pu_ID,'')as Pu_ID, T1.Re_ID,  T2.Bil_Tax_ID,T3.CL_ID, T3.H_ID from TB_Reservation T1 Left join tbl_receipt T2 ON T1.Re_ID=T2.Bil_Tax_SaleID Left join TB_Cancle_Bil T3 ON T1.Re_ID=T3.Re_ID Left join TB_Purchase_agreement T4 ON T1.Re_ID=T4.Re_ID Left Join TB_Home_Sale T5 ON T4.Pu_ID=T5.S_Pu_ID Where T3.CL_ID=@ID")
        ' Finds the reservation through the cancel bill's Re_ID. The final update blanks Re_ID, so
        ' for an approved bill this join no longer matches and Rows(0) is absent.
        Dim dt1 = Get_Table_ID(Sql, Txt_CL_ID.Text)
        ' ถ้าเจอว่าใน TB_Home_Sale มีใบบ้านขายแล้ว ให้ทำการลบใบขาย,ใบเสร็จ ,TB_Home_Sale และ อัพเดท H_Status
        If dt1.Rows(0).Item("S_Bil_ID").ToString <> "" Then
            Sql = String.Format("select T2.Bil_Tax_ID, T2.Bil_Tax_SaleID, T1.S_Bil_ID, T1.S_H_ID from TB_Home_Sale T1 Left join tbl_receipt T2 ON T1.S_Bil_ID=T2.Bil_Tax_SaleID Where S_Bil_ID=@ID")
            Dim dt_Sale = Get_Table_ID(Sql, dt1.Rows(0).Item("S_Bil_ID").ToString)
            Sql = "delete FROM tbl_receipt_detail Where BilS_Tax_ID=@ID"
            ' If the sale has no receipt, Bil_Tax_ID reads as "" and nothing is deleted. The chain
            ' then stops here with a message, and the sale row stays.
            If Exec_NonQuery_ID(Sql, dt_Sale.Rows(0).Item("Bil_Tax_ID").ToString) = 0 Then
                msg_confirm("ยกเลิก tbl_receipt_detail ผิดพลาด", "แจ้งเตือน")
            Else
                Sql = "delete FROM tbl_receipt Where Bil_Tax_ID=@ID"
                If Exec_NonQuery_ID(Sql, dt_Sale.Rows(0).Item("Bil_Tax_ID").ToString) = 0 Then
                    msg_confirm("ยกเลิก tbl_receipt ผิดพลาด", "แจ้งเตือน")
                Else
                    Sql = "delete FROM TB_Home_Sale Where S_Bil_ID=@ID"
                    If Exec_NonQuery_ID(Sql, dt_Sale.Rows(0).Item("S_Bil_ID").ToString) = 0 Then
                        msg_confirm("ยกเลิก TB_Home_Sale ผิดพลาด", "แจ้งเตือน")
                    Else
                        connect()
                        Sql = "Update TB_Home Set H_Status=@H_Status Where H_ID=@H_ID"
                        If My.Settings.Swicht_ConnectionString_Control = "" Then
                            cmd = New SqlClient.SqlCommand(Sql, Cn)
                        Else
                            cmd = New SqlClient.SqlCommand(Sql, Cn2)
                        End If
                        cmd.Parameters.Clear()
                        ' The house is returned to the construction status once its sale record is
                        ' gone.
                        cmd.Parameters.AddWithValue("H_Status", "ก่อสร้าง")
                        cmd.Parameters.AddWithValue("H_ID", dt_Sale.Rows(0).Item("S_H_ID").ToString)
                        If cmd.ExecuteNonQuery() = 0 Then
                            msg_confirm("ยกเลิก TB_Home H_Status ผิดพลาด", "แจ้งเตือน")
                        End If
                        Text_Alert &= "ใบปิดการขาย"
                    End If
                End If
            End If
        End If
        '---------------------------- ลบใบสัญญาซื้อขาย ใบแจ้งหนี้สัญญา ใบเสร็จรับเงินสัญญา
        If dt1.Rows(0).Item("Pu_ID").ToString <> "" Then
            '--ลบใบสัญญา
            Sql = String.Format("select T2.Bil_Tax_ID, T2.Bil_Tax_SaleID,T1.Pu_ID from TB_Purchase_agreement T1 Left join tbl_receipt T2 ON T1.Pu_ID=T2.Bil_Tax_SaleID Where T1.Pu_ID=@ID")
            ' Contract receipts are linked by Bil_Tax_SaleID equal to Pu_ID.
            Dim dt_pay = Get_Table_ID(Sql, dt1.Rows(0).Item("Pu_ID").ToString)
            Sql = "delete FROM tbl_receipt_detail Where BilS_Tax_ID=@ID"
            If Exec_NonQuery_ID(Sql, dt_pay.Rows(0).Item("Bil_Tax_ID").ToString) > 0 Then
                Sql = "delete FROM tbl_receipt Where Bil_Tax_ID=@ID"
                If Exec_NonQuery_ID(Sql, dt_pay.Rows(0).Item("Bil_Tax_ID").ToString) > 0 Then
                    Try
                        ' Failures while removing the contract's extra items are ignored, so the
                        ' contract deletion below still runs.
                        Sql = "delete FROM TB_Purchase_Extra_Free Where Pu_ID=@ID"
                        If Exec_NonQuery_ID(Sql, dt_pay.Rows(0).Item("Pu_ID").ToString) > 0 Then
                            '--------
                        End If
                    Catch ex As Exception
                    End Try
                End If
            End If
            '-- ลบใบแจ้งหนี้ สัญญา
            Sql = String.Format("select isnull(T2.Bil_Tax_ID,'')as Bil_Tax_ID, isnull(T2.Bil_Tax_SaleID,'')as Bil_Tax_SaleID ,T1.Pu_ID from TB_Purchase_numofpay T1 Left join tbl_receipt T2 ON (T1.Pu_ID+'-'+T1.Num_of_Pay)=T2.Bil_Tax_SaleID  Where T1.Pu_ID=@ID")
            Dim dt_num = Get_Table_ID(Sql, dt1.Rows(0).Item("Pu_ID").ToString)
            If dt_num.Rows.Count > 0 Then
                For i = 0 To dt_num.Rows.Count - 1
                    Sql = "delete FROM tbl_receipt_detail Where BilS_Tax_ID=@ID"
                    If Exec_NonQuery_ID(Sql, dt_num.Rows(i).Item("Bil_Tax_ID").ToString) > 0 Then
                        Sql = "delete FROM tbl_receipt Where Bil_Tax_ID=@ID"
                        If Exec_NonQuery_ID(Sql, dt_num.Rows(i).Item("Bil_Tax_ID").ToString) > 0 Then
                            '-----
                        End If
                    End If
                Next
            End If
            '-- ลบใบสัญญา
            Sql = "delete FROM TB_Purchase_agreement Where Pu_ID=@ID"
            ' The contract is deleted even when its receipt or installment deletions matched
            ' nothing.
            If Exec_NonQuery_ID(Sql, dt1.Rows(0).Item("Pu_ID").ToString) > 0 Then
                Text_Alert &= " ใบสัญญา"
            End If
        End If

        '-------------
        Sql = "delete FROM tbl_receipt_detail Where BilS_Tax_ID=@ID"
        ' Removes the reservation's own receipt: the details first, and the header only if some
        ' details were deleted.
        If Exec_NonQuery_ID(Sql, dt1.Rows(0).Item("Bil_Tax_ID").ToString) > 0 Then
            Sql = "delete FROM tbl_receipt Where Bil_Tax_ID=@ID"
            Exec_NonQuery_ID(Sql, dt1.Rows(0).Item("Bil_Tax_ID").ToString)
        End If
        '-----ต่อไปให้ลบใบจอง
        Sql = "delete FROM TB_Reservation Where Re_ID=@ID"
        If Exec_NonQuery_ID(Sql, dt1.Rows(0).Item("Re_ID").ToString) > 0 Then
            Text_Alert &= " ใบจอง"
        End If
        '----- ให้อัพเดท สถานะการยกเลิกของ TB_Cancle_Bil ซึ่งตรงกระบวนการนี้ ต้องสำเร็จที่สุด หากพลาดอาจ จะต้องเคลียดาต้าเสียก่อน
        connect()
        Sql = "Update TB_Cancle_Bil SET CL_date=@CL_date,CL_Detail=@CL_Detail,CL_Price=@CL_Price,CL_Remark=@CL_Remark,CL_Status=@CL_Status,Re_ID=@Re_ID Where CL_ID=@CL_ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("CL_ID", Txt_CL_ID.Text)
        cmd.Parameters.AddWithValue("CL_date", GetdateStart(DateTimePicker1.Value)).ToString
        cmd.Parameters.AddWithValue("CL_Detail", Txt_Cancle_Detail.Text)
        cmd.Parameters.AddWithValue("CL_Price", CDbl(Txt_Price_Cancle.Text))
        cmd.Parameters.AddWithValue("CL_Remark", txt_Remark.Text)
        cmd.Parameters.AddWithValue("CL_Status", "อนุมัติ")
        cmd.Parameters.AddWithValue("Re_ID", "")
        If cmd.ExecuteNonQuery() = 0 Then
            msg_confirm("อัพเดทข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            If frm_Cancle_List.Visible Then frm_Cancle_List.Get_Data_To_GridView1()
            msg_ok("ยกเลิก " & Text_Alert & vbNewLine & vbNewLine & "อนุมัติการยกเลิกสำเร็จ", "สำเร็จ")
            ' The approved bill's ID is passed to M_bil.Fuc_Print_CL_Bil before the form clears
            ' and closes.
            M_bil.Fuc_Print_CL_Bil(Txt_CL_ID.Text)
            Clear_TextBox()
            Me.Close()
        End If
    End Sub

End Class
