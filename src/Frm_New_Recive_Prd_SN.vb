' Collects scanned serial numbers for one product into a list, then saves them as reserved serials
' and opens a pricing dialog. Each Enter in the scan box runs three database checks and one list
' check before it adds a row holding the row number, product ID, product name and serial.
' Color_Listview1 restripes the list and writes the row count to Lbl_Row, and the save step reads
' that label as the quantity. Saving replaces this shop's reserved serials for the product in
' tb_Recive_Prd_SN, then fills Frm_New_Rcv_Prc_Selec and shows it modally. Queries reuse the
' shared Sql variable and go through Create_Barcode_Command, which limits them to the shop shown
' on Frm_main.
Imports System.ComponentModel

Public Class frm_New_Recive_Prd_SN
    Private Sub txt_Search_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Scan_Barcode.KeyPress
        ' Only Enter starts validation, and setting Handled keeps the key out of the text box. An
        ' empty scan moves focus to Btn_Save instead.
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            If txt_Scan_Barcode.Text = "" Then
                Btn_Save.Focus()
                Exit Sub
            End If


            Dim BarCode As String = txt_Scan_Barcode.Text
            Sql = "Select Count (*) from tb_Product where " &
                  "Shop_ID=@Shop_ID AND prd_ID=@BarCode"

            ' A scan that matches a product ID means the product barcode was scanned instead of a
            ' serial, so it is rejected.
            If Convert.ToInt32(Create_Barcode_Command(Sql, BarCode).ExecuteScalar()) > 0 Then
                msg_error("ยิง Serieal สินค้าผิด !", "ผิดพลาด")
                txt_Scan_Barcode.SelectAll()
                Exit Sub
            End If

            Sql = "Select Count (*) from tb_Product_Serieal where " &
                  "Shop_ID=@Shop_ID AND Prd_SN=@BarCode"

            ' tb_Product_Serieal holds serials that were already received, and any match blocks
            ' the scan.
            If Convert.ToInt32(Create_Barcode_Command(Sql, BarCode).ExecuteScalar()) > 0 Then
                msg_error(" Serieal สินค้านี้ เคยมีการรับเข้าแล้ว คุณไม่สามารถรับเข้า Serieal ซ้ำ อีกได้ !", "ผิดพลาด")
                txt_Scan_Barcode.SelectAll()
                Exit Sub
            End If

            Sql = "Select Count (*) from tb_Recive_Prd_SN where " &
               "Shop_ID=@Shop_ID AND Prd_SN=@BarCode"

            ' A match here means the serial is already reserved. The row is loaded only to show
            ' its Rcv_ID in the message, and a count above 0 guarantees that Rows(0) exists.
            If Convert.ToInt32(Create_Barcode_Command(Sql, BarCode).ExecuteScalar()) > 0 Then
                Sql = "Select * from tb_Recive_Prd_SN where " &
                  "Shop_ID=@Shop_ID AND Prd_SN=@BarCode"
                Dim ds As New DataTable
                Using da As New SqlClient.SqlDataAdapter(Create_Barcode_Command(Sql, BarCode))
                    da.Fill(ds)
                End Using

                Dim Rcv_Chk As String
                Rcv_Chk = CStr(ds.Rows(0)("Rcv_ID").ToString())

                msg_error(" คุณเคยได้ทำการยิงเลือก Serieal สินค้านี้ ไปแล้วก่อนน่า ในบิลเลขที่  " & Rcv_Chk & "   กรุณาตรวจสอบ !", "ผิดพลาด")
                txt_Scan_Barcode.SelectAll()
                Exit Sub
            End If

            Dim item As ListViewItem = Nothing
            ' Column 3 holds the serial, so this finds a serial already scanned on this form but
            ' not yet saved.
            For Each lv As ListViewItem In ListView1.Items
                If lv.SubItems(3).Text = BarCode Then
                    item = lv
                    Exit For
                End If
            Next
            ' Both branches add the same row. The row number is Count+1 taken before the add, so
            ' the first row is numbered 1.
            If ListView1.Items.Count = 0 Then
                Dim Prd_i(4) As String
                Prd_i(0) = CStr(ListView1.Items.Count + 1)
                Prd_i(1) = Txt_Prd_Id.Text
                Prd_i(2) = Txt_Prd_Name.Text
                Prd_i(3) = BarCode.ToString()
                Dim lvi As New ListViewItem(Prd_i)
                ListView1.Items.Add(lvi)

            Else
                If item Is Nothing Then
                    Dim Prd_i(4) As String
                    Prd_i(0) = CStr(ListView1.Items.Count + 1)
                    Prd_i(1) = Txt_Prd_Id.Text
                    Prd_i(2) = Txt_Prd_Name.Text
                    Prd_i(3) = BarCode.ToString()
                    Dim lvi As New ListViewItem(Prd_i)
                    ListView1.Items.Add(lvi)
                Else
                    txt_Scan_Barcode.SelectAll()
                    msg_confirm("หมายเลขซีเรียลนี้มีในรายการแล้ว (ซ้ำ) ! ", "แจ้งเตือน")
                    Exit Sub
                End If
            End If
            ' After a successful add, the box is cleared and ready for the next scan.
            txt_Scan_Barcode.Text = ""
            txt_Scan_Barcode.Focus()
            txt_Scan_Barcode.SelectAll()

        End If
        ' This runs after every key press, not only Enter, which keeps the stripes and Lbl_Row
        ' current.
        Color_Listview1()
    End Sub

    Private Function Create_Barcode_Command(ByVal query As String, ByVal BarCode As String) As SqlClient.SqlCommand
        Dim command As SqlClient.SqlCommand
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            command = New SqlClient.SqlCommand(query, Cn)
        Else
            command = New SqlClient.SqlCommand(query, Cn2)
        End If
        command.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        command.Parameters.AddWithValue("@BarCode", BarCode)
        Return command
    End Function

    Private Sub btn_Del_All_Click(sender As Object, e As EventArgs) Handles btn_Del_All.Click

        PlaySoundEffect_Click()

        If confirm("คุณต้องการยกเลิกรายการทั้งหมด ใช่หรือไม่ !", "ยืนยัน") = vbNo Then
            Exit Sub
        End If
        ' Clears only the on-screen list. The database is untouched until a save.
        ListView1.Items.Clear()
        Color_Listview1()

        PlaySoundEffect_Delete()

    End Sub
    Private Sub btn_del_Click(sender As Object, e As EventArgs) Handles btn_del.Click

        PlaySoundEffect_Click()

        Dim Prd_SN As String
        If Me.ListView1.SelectedItems.Count > 0 Then
            Prd_SN = Me.ListView1.SelectedItems(0).SubItems(3).Text

            If confirm("   ซีเรียลนัมเบอร์  " & Prd_SN & " " & ControlChars.CrLf & ControlChars.CrLf & "คุณต้องการลบรายการซีเรียลนี้ ใช่หรือไม่ !", "ยืนยัน") = vbYes Then
                ' Removes the serial from the list only, and the database keeps its rows until the
                ' next save replaces them.
                ListView1.Items.Remove(Me.ListView1.SelectedItems(0))
                PlaySoundEffect_Delete()

                txt_Scan_Barcode.Text = ""
                txt_Scan_Barcode.Focus()
                txt_Scan_Barcode.SelectAll()

            End If
        Else
            msg_error("กรุณาเลือกรายการที่จะลบ !", "ผิดพลาด")
        End If

        Dim K As Integer

        ' Renumbers the first column so the numbers stay 1..n, e.g. removing row 2 of 3 relabels
        ' the old row 3 as 2. This also runs when nothing was selected.
        For K = 0 To ListView1.Items.Count - 1
            ListView1.Items(K).Text = K + 1.ToString()
        Next

        Color_Listview1()
    End Sub
    Friend Sub Color_Listview1()
        Dim I As Integer
        ' Colors rows in pairs and stops at Count-2 so that I+1 stays in range. With 5 rows, I=0
        ' and I=2 color rows 0 to 3, and the odd-count check below makes row 4 white. With 0 rows
        ' the loop does not run.
        For I = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(I).BackColor = Color.White
            ListView1.Items(I + 1).BackColor = Color.LightYellow
        Next
        If ListView1.Items.Count Mod 2 = 1 Then
            ListView1.Items(ListView1.Items.Count - 1).BackColor = Color.White
        End If

        Dim Num_Rows As Integer
        Num_Rows = ListView1.Items.Count
        ' Lbl_Row is the quantity that the save step uses, both for its "0" guard and for the
        ' dialog.
        Lbl_Row.Text = Num_Rows
    End Sub
    Private Sub CheckButton2_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click

        txt_Scan_Barcode.Text = ""
        txt_Scan_Barcode.Focus()

        '----------------- บันทึกข้อมูลลง Database ในตาราง Recive_Prd_SN ---------------------
        Cursor.Current = Cursors.WaitCursor

        ' This depends on Color_Listview1 having refreshed Lbl_Row, and an empty list blocks the
        ' save.
        If Lbl_Row.Text = "0" Then
            msg_confirm("จำนวนชีเรียลไม่ควรเป็นค่า 0  !", "แจ้งเตือน")
            Exit Sub
        End If

        Dim Rcv_ID As String = LbL_Rcv_ID.Text
        Dim prd_ID As String = Txt_Prd_Id.Text
        Dim prd_Name As String = Txt_Prd_Name.Text
        Dim Qty As String = Lbl_Row.Text

        Try
            ' Deletes every reserved serial for this shop and product, whatever its Rcv_ID, so the
            ' loop below writes the list as the complete set. connect() runs before this first
            ' command.
            Sql = "delete from tb_Recive_Prd_SN where Shop_ID=@Shop_ID AND " &
                        "Prd_ID=@BarCode"

            connect()
            Create_Barcode_Command(Sql, prd_ID).ExecuteNonQuery()

        Catch ex As Exception
            msg_error(ex.Message, "ผิดพลาด")
            Exit Sub
        End Try

        ' Each list row becomes one tb_Recive_Prd_SN record, using the shared cmd and the current
        ' LbL_Rcv_ID. If an insert affects no rows, the loop stops and any rows inserted before it
        ' stay saved.
        For I As Integer = 0 To ListView1.Items.Count - 1

            Dim Prd_ID1 As String = ListView1.Items(I).SubItems(1).Text
            Dim Prd_Name1 As String = ListView1.Items(I).SubItems(2).Text
            Dim Prd_SN_ID1 As String = ListView1.Items(I).SubItems(3).Text

            Dim RCv_ID2 As String = LbL_Rcv_ID.Text
            Dim shop_ID As String = Frm_main.StatusLbl_Shop_ID.Text

            Sql = "insert into tb_Recive_Prd_SN (Rcv_ID,Prd_ID,prd_Name,Prd_SN,Shop_ID) values (@Rcv_ID,@Prd_ID,@prd_Name,@Prd_SN,@Shop_ID)"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.AddWithValue("@Rcv_ID", RCv_ID2)
            cmd.Parameters.AddWithValue("@Prd_ID", Prd_ID1)
            cmd.Parameters.AddWithValue("@prd_Name", Prd_Name1)
            cmd.Parameters.AddWithValue("@Prd_SN", Prd_SN_ID1)
            cmd.Parameters.AddWithValue("@Shop_ID", shop_ID)

            Dim x = cmd.ExecuteNonQuery()
            If x = 0 Then
                msg_error("ไม่สามารถบันทึกรายการได้ !", "ผิดพลาด")
                Exit Sub
            End If

        Next

        ' The dialog's quantity comes from the serial count and is locked against editing.
        Frm_New_Rcv_Prc_Selec.Txt_New_Qty.ReadOnly = True

        Try
            Sql = "select * from tb_Product where Shop_ID=@Shop_ID AND prd_ID=@BarCode"
            Dim ds As New DataTable
            Using da As New SqlClient.SqlDataAdapter(Create_Barcode_Command(Sql, prd_ID))
                da.Fill(ds)
            End Using

            Dim ds2 As New DataTable
            Using da As New SqlClient.SqlDataAdapter(Create_Barcode_Command("select SUM (Prd_Qty)as Total_Prd_Qty from tb_Recive_Detail " _
                              & "Where Shop_ID=@Shop_ID AND Prd_ID=@BarCode", prd_ID))
                da.Fill(ds2)
            End Using

            ' The old stock value is the total received quantity times the product cost, e.g. 10
            ' units at a prd_Cos of 25 give 250.
            Dim Oln_Prd_Qty As Double = ds2.Rows(0)("Total_Prd_Qty")

            Dim Avg_Cos As Double = ds.Rows(0)("prd_Cos").ToString()
            Dim Total_OlnCos As Double = Oln_Prd_Qty * Avg_Cos

            With Frm_New_Rcv_Prc_Selec
                .txt_Prd_ID.Text = ds.Rows(0)("prd_ID").ToString()
                .Lbl_Prd_Name.Text = ds.Rows(0)("prd_Name").ToString()
                .Lbl_Unit.Text = ds.Rows(0)("prd_Unit").ToString()
                .txt_Prc_Sale.Text = CType(ds.Rows(0)("prd_Sale"), Double).ToString("#,##0.00")

                .Txt_New_Qty.Text = Qty
                .Txt_New_Cos.Text = CType(ds.Rows(0)("prd_Cos"), Double)
                .Txt_New_Qty.Focus()

                .Txt_Total_Oln_Cos.Text = Total_OlnCos.ToString("#,##0.00")
                .Txt_Total_Oln_Qty.Text = Oln_Prd_Qty.ToString("#,##0.00")
                .btn_Confirm.Visible = True

                ' ShowDialog blocks until the pricing dialog closes.
                .ShowDialog()
            End With

        Catch ex As Exception
            ' Any failure in the block above lands here. For instance, SUM yields NULL when
            ' tb_Recive_Detail has no rows for the product, and converting that to Double throws.
            ' The dialog is then filled with zero old quantity, zero old cost and an average cost
            ' of 1.
            Sql = "select * from tb_Product where Shop_ID=@Shop_ID AND prd_ID=@BarCode"
            Dim ds As New DataTable
            Using da As New SqlClient.SqlDataAdapter(Create_Barcode_Command(Sql, prd_ID))
                da.Fill(ds)
            End Using
            With Frm_New_Rcv_Prc_Selec
                .txt_Prd_ID.Text = ds.Rows(0)("prd_ID").ToString()
                .Lbl_Prd_Name.Text = ds.Rows(0)("prd_Name").ToString()
                .Lbl_Unit.Text = ds.Rows(0)("prd_Unit").ToString()
                .txt_AVG_Prc_Cos.Text = CType(ds.Rows(0)("prd_Cos"), Double).ToString("#,##0.00")
                .txt_Prc_Sale.Text = CType(ds.Rows(0)("prd_Sale"), Double).ToString("#,##0.00")

                .Txt_New_Qty.Text = Qty
                .Txt_New_Cos.Text = CType(ds.Rows(0)("prd_Cos"), Double)
                .txt_AVG_Prc_Cos.Text = 1
                .Txt_Total_Oln_Qty.Text = 0
                .Txt_Total_Oln_Cos.Text = 0
                .btn_Confirm.Visible = True

                .ShowDialog()
            End With
        End Try
    End Sub

    Private Sub frm_New_Recive_Prd_SN_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Puts the cursor in the scan box so scanning can start at once.
        txt_Scan_Barcode.Focus()
    End Sub

    Private Sub Btn_Clear_tb_Recive_Prd_SN_Click(sender As Object, e As EventArgs) Handles Btn_Clear_tb_Recive_Prd_SN.Click

        If confirm("คุณต้องการ ล้าง ซีเลียว การจอง  ใช่หรือไม่ !", "ยืนยัน") = vbNo Then
            Exit Sub
        End If

        Try
            ' Clears the reservations for every product of this shop, not only the current one. A
            ' row count of 0 from cmd_excuteNonquery is reported as a failure.
            Sql = "delete from tb_Recive_Prd_SN where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'"

            If cmd_excuteNonquery() = 0 Then
                msg_error("ล้าง ซีเลียว การจอง ผืดพลาด !", "ผิดพลาด")
            Else
                msg_ok("ล้าง ซีเลียว การจอง สำเร็จ !", "สำเร็จ")
            End If

        Catch ex As Exception
            msg_error(ex.Message, "ผิดพลาด")
        End Try

    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening

        ' The count is checked again each time the menu opens, and the clear item is enabled only
        ' when the shop has at least one reserved serial.
        Sql = "Select Count (*) from tb_Recive_Prd_SN where " & "Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "'"
        If cmd_excuteScalar() = 0 Then
            Btn_Clear_tb_Recive_Prd_SN.Enabled = False
        Else
            Btn_Clear_tb_Recive_Prd_SN.Enabled = True
        End If
    End Sub

    Private Sub txt_Scan_Barcode_GotFocus(sender As Object, e As EventArgs) Handles txt_Scan_Barcode.GotFocus

        ' Calls Change_LANG_English each time the scan box gains focus, before any serial is typed
        ' or scanned.
        Call Change_LANG_English()

    End Sub

End Class
