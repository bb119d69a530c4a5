''' <summary>
''' Assigns an invoice number to a sale bill and saves it. On load, the user's Chk_5 flag decides
''' whether the number box can be edited. The box's button builds the next number from the
''' tb_Setting prefix and the highest existing suffix. Saving checks that the number is unused, asks
''' for confirmation, runs Create_invoice when that form is shown, then writes the bill status and
''' the invoice row in one transaction before printing.
''' </summary>
Public Class frm_cut_to_invoice
    Private Maxid As Integer
    Private Chk_5 As String

    Private Sub frm_cut_to_invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon


        connect()
        Sql = "select * from tb_User_Account" &
               " where Username=@Username"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Username", Frm_main.Lbl_Username.Text)
        Dim Rs_us As New DataTable
        Dim da_us As New SqlClient.SqlDataAdapter(cmd)
        da_us.Fill(Rs_us)
        ' Rows(0) throws when no account matches the name on the main form, so loading fails for
        ' an unknown user.
        Chk_5 = Rs_us.Rows(0).Item("Chk_5").ToString()

        ' Only the exact text "1" unlocks manual entry. Any other value, including an empty
        ' column, keeps the box read-only.
        If Chk_5 = "1" Then
            Txt_invoice_ID.ReadOnly = False
        Else
            Txt_invoice_ID.ReadOnly = True
        End If


    End Sub

    Friend Sub genarate_ID_Auto()
        Sql = "select * from tb_Setting"
        Dim Rs_Stock As DataTable = cmd_excuteTeDataTable()
        Dim str As String
        ' The prefix comes from the first settings row. A missing row throws here, outside the Try
        ' below.
        str = Rs_Stock.Rows(0).Item("IV_ID").ToString

        Try
            Sql = "select count(iv_id) from TB_invoice"
            If cmd_excuteScalar() > 0 Then
                ' The last six characters are compared as text, which follows numeric order only
                ' because suffixes are zero-padded to six digits. The yyMM column is fetched but
                ' never read. The maximum spans all invoices, so the sequence does not restart
                ' when the date part changes.
                Sql = "select TOP(1) Right(iv_id,6)as MaxID, format(getdate(),'yyMM','TH') yyMM from TB_invoice Order by MaxID DESC"
                Dim Rs_SO As DataTable = cmd_excuteTeDataTable()
                ' Late binding converts the text suffix to a number, so a top suffix of "000041"
                ' gives 42 and the box shows prefix, today's yyMMdd, then "-000042".
                Maxid = Rs_SO.Rows(0)("Maxid") + 1
                Txt_invoice_ID.Text = str & Format(Today, "yyMMdd") & "-" & Maxid.ToString.PadLeft(6, "0"c)
            Else
                Txt_invoice_ID.Text = str & Format(Today, "yyMMdd") & "-000001"
            End If
        Catch ex As Exception
            msg_confirm(" รันหมายเลขบิลผิดพลาด !" & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try

    End Sub

    Private Sub Txt_invoice_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_invoice_ID.ButtonClick
        genarate_ID_Auto()
    End Sub

    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click

        connect()
        Sql = "select count (*) from TB_invoice" &
         " where iv_id=@iv_id"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("iv_id", Txt_invoice_ID.Text)
        ' The duplicate check runs before confirmation, so a number taken by someone else since it
        ' was generated is rejected and must be regenerated.
        If cmd.ExecuteScalar() > 0 Then
            msg_confirm("เลขที่ใบแจ้งหนี้ มีอยู่แล้ว !" & vbNewLine & "กรุณากดรันหมายเลขใหม่", "แจ้งเตือน")
            Exit Sub
        End If

        If confirm("คุณต้องการบันทึกใบแจ้งหนี้ " & Txt_invoice_ID.Text & "  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub


        Try
            ' Create_invoice runs only when that form is visible, and if it fails the save stops
            ' before the bill status or invoice row is written.
            With frm_Cut_Stock_ad
                If frm_Cut_Stock_ad.Visible = True Then
                    .Create_invoice()
                End If
            End With
        Catch ex As Exception
            msg_confirm("บันทึกการขายผิดพลาด !" & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try


        connect()
        Sql = "update TB_Out set Bil_Status=@Bil_Status Where Bil_ID=@Bil_ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        ' The status update and the invoice insert share one transaction; closing the connection
        ' when the insert fails rolls the status back.
        Dim tran As SqlClient.SqlTransaction = cmd.Connection.BeginTransaction()
        cmd.Transaction = tran
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Bil_ID", Lbl_sale_id.Text)
        cmd.Parameters.AddWithValue("Bil_Status", "ใบแจ้งหนี้")
        If cmd.ExecuteNonQuery = 0 Then
            CloseConnect()
            msg_confirm("update TB_Out ใบแจ้งหนี้ ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        End If

        connect()
        Sql = "insert into TB_invoice (iv_id,iv_date,Bil_ID)" &
                  " values(@iv_id,@iv_date,@Bil_ID)"

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        ' The insert joins the transaction begun for the status update, so both are committed
        ' together.
        cmd.Transaction = tran
        cmd.Parameters.Clear()

        cmd.Parameters.AddWithValue("iv_id", Txt_invoice_ID.Text)
        cmd.Parameters.AddWithValue("iv_date", GetdateStart(DateTimePicker1.Value)).ToString()
        cmd.Parameters.AddWithValue("Bil_ID", Lbl_sale_id.Text)

        Dim i As Integer
        Try
            i = cmd.ExecuteNonQuery
        Catch ex As Exception
            CloseConnect()
            msg_confirm("บันทึกข้อมูล ไม่สำเร็จ ! " & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try
        If i = 0 Then
            CloseConnect()
            msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        End If
        ' Nothing is stored until this commit. The list refresh and the printout happen only after
        ' it succeeds.
        tran.Commit()
        If frm_Cut_Stock_List.Visible = True Then frm_Cut_Stock_List.Search_Data()

        msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")

        Fuc_Print_invoice(Lbl_sale_id.Text)
        Me.Close()

    End Sub
End Class
