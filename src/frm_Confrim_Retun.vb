' Confirms a return of a goods receipt: the logged-in user re-enters their password, the receipt's
' status is set to RETURN-RECIVE, and the detail form is opened in return mode. Order matters: the
' password is checked first, then the user confirms, then the status is updated, and only after a
' successful update are the dealer, header and line rows loaded into frm_Recive_Prd_Detail.
' Queries go through the shared Sql and cmd variables, so each query string is set just before the
' helper that runs it.
Imports DevExpress.XtraEditors.Controls
Imports System.Data.SqlClient
Public Class frm_Confrim_Retun
    Private Sub frm_Confrim_Retun_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Clears the password on close so it is not left filled in if this form is shown again.
        txt_password_confirm.Text = ""
    End Sub

    Private Sub CheckButton2_Click(sender As Object, e As EventArgs) Handles Btn_Return.Click

        ' Counts accounts matching the username in the main form's status label and the typed
        ' password; single quotes are doubled so they stay inside the string literals.
        Sql = "select count (*) from tb_User_Account where username='" & Replace(Frm_main.StatusLabel_Username.Text, "'", "''") & "'and password='" & Replace(txt_password_confirm.Text, "'", "''") & "'"
        Dim count As Integer = CInt(cmd_excuteScalar())
        If count <= 0 Then
            ' username หรือ password ไม่ถูกต้อง
            msg_error(" password ไม่ถูกต้อง !", "ผิดพลาด")
            Exit Sub

        ElseIf confirm(" ระบบจะทำการเปลี่ยนสถานะ ใบรับสินค้าจาก  RECIVE เป็น RETURN-RECIVE " & vbCrLf & "      คุณต้องดำเนินการ ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        Else

            Sql = "Update tb_Recive Set Rcv_Status=@Rcv_Status where Rcv_ID=@Rcv_ID"

            ' An empty setting selects Cn, and any other value selects Cn2.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If

            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Rcv_Status", "RETURN-RECIVE")
            cmd.Parameters.AddWithValue("Rcv_ID", txt_Recive_ID.Text)
            ' Zero affected rows means no receipt has that ID, so nothing was changed.
            If cmd.ExecuteNonQuery = 0 Then
                msg_error("อัพเดท ข้อมูล Status RETURN-RECIVE ไม่สำเร็จ !", "ผิดพลาด")
            Else
                msg_ok("การดำเนินการ เปลี่ยนสถานะ RETURN-RECIVE สำเร็จ " & vbCrLf & " ขั้นตอนต่อไประบบจะพาคุณไปยังหน้าต่าง Return จำนวนสินค้า กรุณาคลิ็กปุ่ม RETURN Recive อีกครั้ง ", "สำเร็จ")
                ' Refreshes the receipt list so it shows the new status before the detail window
                ' opens.
                frm_Recive_Prd.Filter_Date()
                Cursor.Current = Cursors.WaitCursor
                ' The status update has already run by now, so an error in this block shows a
                ' message but leaves the receipt as RETURN-RECIVE.
                Try
                    Sql = "select * from tb_Dealer where DL_ID='" & Replace(txt_DL_ID.Text, "'", "''") & "'"
                    Dim tb_Dealer As DataTable = CType(cmd_excuteTeDataTable(), DataTable)

                    With frm_Recive_Prd_Detail
                        ' Rows(0) throws when no dealer matches, which goes to the Catch below.
                        .Lbl_DL_id.Text = tb_Dealer.Rows(0)("DL_ID").ToString
                        .Lbl_DL_Name.Text = tb_Dealer.Rows(0)("DL_Name").ToString
                        .Lbl_DL_Address.Text = tb_Dealer.Rows(0)("DL_Address").ToString
                        .Lbl_DL_Address2.Text = tb_Dealer.Rows(0)("DL_Address2").ToString
                        .Lbl_DL_Phone.Text = tb_Dealer.Rows(0)("DL_Phone").ToString
                        .Lbl_DL_Email.Text = tb_Dealer.Rows(0)("DL_Email").ToString
                        .Lbl_Dl_Tax_ID.Text = tb_Dealer.Rows(0)("DL_Tax_ID").ToString
                    End With

                    ' The header is matched on both the shop ID from the main form and the receipt
                    ' ID.
                    Sql = "select * from tb_Recive where Shop_ID='" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "' AND RCV_ID='" & Replace(txt_Recive_ID.Text, "'", "''") & "'"
                    Dim tbRecive_Head As DataTable = CType(cmd_excuteTeDataTable(), DataTable)
                    With frm_Recive_Prd_Detail
                        .txt_Recive_ID.Text = tbRecive_Head.Rows(0)("RCV_ID").ToString
                        .DateTimePicker1.Text = tbRecive_Head.Rows(0)("Rcv_Date").ToString
                        .txt_Total_Qty.Text = CDbl(tbRecive_Head.Rows(0)("Rcv_Qty")).ToString("#,##0.00")
                        .txt_Total_Cos.Text = CDbl(tbRecive_Head.Rows(0)("Rcv_Total_Cos")).ToString("#,##0.00")

                        ' VAT is 7% of the formatted cost text parsed back, e.g. 1,000.00 gives
                        ' 70.00 VAT and 1,070.00 total.
                        Dim vat As Double = CDbl(.txt_Total_Cos.Text) * 7 / 100
                        .Txt_Vat.Text = vat.ToString("#,##0.00")
                        Dim total_cos_vat As Double = CDbl(.txt_Total_Cos.Text) + vat
                        .txt_Total_Cos_Vat.Text = total_cos_vat.ToString("#,##0.00")
                    End With

                    Sql = "select * from tb_Recive_Detail where Shop_ID='" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "' AND RCV_ID='" & Replace(txt_Recive_ID.Text, "'", "''") & "'"
                    Dim tbRecive_Detail As DataTable = CType(cmd_excuteTeDataTable(), DataTable)
                    ' The list is cleared first, so the running number in column 0 starts at 1.
                    frm_Recive_Prd_Detail.ListView1.Items.Clear()

                    For a As Integer = 0 To tbRecive_Detail.Rows.Count - 1
                        ' The array has 12 slots, but only indexes 0 to 7 are filled.
                        Dim SubBill_Detail(11) As String
                        SubBill_Detail(0) = CStr(frm_Recive_Prd_Detail.ListView1.Items.Count + 1)
                        SubBill_Detail(1) = CStr(tbRecive_Detail.Rows(a)("Prd_ID"))
                        SubBill_Detail(2) = CStr(tbRecive_Detail.Rows(a)("Prd_name"))
                        SubBill_Detail(3) = CStr(tbRecive_Detail.Rows(a)("Prd_Unit"))
                        SubBill_Detail(4) = CDbl(tbRecive_Detail.Rows(a)("Prd_Qty")).ToString("#,##0.00")
                        SubBill_Detail(5) = CDbl(tbRecive_Detail.Rows(a)("Prd_Cos")).ToString("#,##0.00")
                        SubBill_Detail(6) = CDbl(tbRecive_Detail.Rows(a)("Prd_Sale")).ToString("#,##0.00")
                        ' The line total is rounded qty times rounded cost, e.g. 2.00 × 150.00 =
                        ' 300.00.
                        Dim cal_total_cos As Double = CDbl(SubBill_Detail(4)) * CDbl(SubBill_Detail(5))
                        SubBill_Detail(7) = cal_total_cos.ToString("#,##0.00")

                        Dim lvi As New ListViewItem(SubBill_Detail)
                        frm_Recive_Prd_Detail.ListView1.Items.Add(lvi)
                    Next


                    With frm_Recive_Prd_Detail
                        ' Shows the return button and the three checkboxes, with quantity checked
                        ' by default.
                        .Btn_ReturnRecive.Visible = True
                        .Chk_Qty.Visible = True
                        .Chk_Cos.Visible = True
                        .Chk_Sale.Visible = True
                        .Chk_Qty.Enabled = True
                        .Chk_Cos.Enabled = True
                        .Chk_Sale.Enabled = True
                        .Chk_Qty.Checked = True
                        .Color_Listview1()

                        ' ShowDialog blocks until the detail form closes, and only then is the
                        ' cursor reset below.
                        .ShowDialog()
                    End With


                Catch ex As Exception
                    ' The cursor is reset here as well, because Exit Sub skips the reset after the
                    ' Try.
                    Cursor.Current = Cursors.Default
                    msg_error("กรุณาเลือกรายการ หรือไม่พบ ข้อมูลลูกค้าที่คุณเลือก ! " & ex.Message, "ผิดพลาด")
                    Exit Sub
                End Try

                Cursor.Current = Cursors.Default

            End If
        End If

    End Sub

    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        Me.Close()
    End Sub

    Private Sub txt_password_confirm_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_password_confirm.KeyPress

        ' Enter (character 13) is swallowed and moves focus to the return button without clicking
        ' it.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Btn_Return.Focus()
        End If

    End Sub
End Class
