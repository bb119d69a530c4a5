' Collects serial numbers for one product on a quotation and saves them to tb_Quotation_Prd_SN. A
' scanned value is accepted only if it is not a product ID of the current shop, is a RECIVE serial
' of the product in Txt_Prd_Id, and is not already listed. The list can be trimmed row by row or
' cleared. Saving replaces the stored serials for this quotation and product, then opens the
' price-selection form with the row count as the quantity. Queries go through the shared Sql
' string, and the helpers that run it take no arguments, so Sql must be set right before each
' call.
Imports System.Data.SqlClient
Public Class frm_New_Quotation_prd_SN

    Private Sub txt_Scan_Barcode_GotFocus(sender As Object, e As EventArgs) Handles txt_Scan_Barcode.GotFocus
        ' Called on every focus gain, so it runs before each scan is typed into the box.
        Change_LANG_English()
    End Sub

    Private Sub txt_Scan_Barcode_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Scan_Barcode.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Marking the Enter key handled keeps it out of the text box; other keys fall through
            ' to the recolouring at the end.
            e.Handled = True
            Dim Prd_ID As String = txt_Scan_Barcode.Text
            ' A scan that matches a product ID of this shop is rejected, because only serials are
            ' wanted here; single quotes are doubled so the scanned text stays inside the SQL
            ' literal.
            Sql = "Select Count (*) from tb_Product where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND prd_ID='" & Prd_ID.Replace("'", "''") & "'"
            If cmd_excuteScalar() > 0 Then
                txt_Scan_Barcode.Select()
                msg_error("ยิง Serieal สินค้าผิด !", "ผิดพลาด")
                Exit Sub
            Else
                ' Only serials of the current product still in RECIVE status are accepted, so a
                ' serial already moved to another status fails here.
                Sql = "Select Count (*) from tb_Product_Serieal where prd_SN='" & Prd_ID.Replace("'", "''") & "' AND Prd_ID='" & Txt_Prd_Id.Text & "' AND Prd_SN_Status='RECIVE'"
                If cmd_excuteScalar() > 0 Then
                    ' listview1
                    Dim Item As ListViewItem
                    ' The duplicate check compares column 3 (the serial) ignoring case, so "ab12"
                    ' and "AB12" count as the same serial.
                    Item = ListView1.Items.Cast(Of ListViewItem)().FirstOrDefault(Function(lv) String.Equals(lv.SubItems(3).Text, Prd_ID, StringComparison.OrdinalIgnoreCase))

                    If ListView1.Items.Count = 0 Then
                        ' The row number is Count+1 taken before the add, so with two rows listed
                        ' the new row shows "3".
                        ListView1.Items.Add(New ListViewItem(New String() {(ListView1.Items.Count + 1).ToString, Txt_Prd_Id.Text, Txt_Prd_Name.Text, Prd_ID.ToString(), Nothing}))
                    Else
                        If Item Is Nothing Then
                            ListView1.Items.Add(New ListViewItem(New String() {(ListView1.Items.Count + 1).ToString, Txt_Prd_Id.Text, Txt_Prd_Name.Text, Prd_ID.ToString(), Nothing}))
                        Else
                            txt_Scan_Barcode.Select()
                            msg_confirm("หมายเลขซีเรียลนี้มีในรายการแล้ว (ซ้ำ) ! ", "แจ้งเตือน")
                            Exit Sub
                        End If
                    End If
                    ' Clearing the box readies it for the next scan; a rejected scan instead keeps
                    ' its text selected so the next scan overwrites it.
                    txt_Scan_Barcode.Text = ""
                    txt_Scan_Barcode.SelectAll()
                Else
                    txt_Scan_Barcode.SelectAll()
                    msg_confirm("รายการสินค้า  " & Txt_Prd_Name.Text & " ไม่พบหมายเลข Serial นี้  หรือ อาจมีการขายไปแล้ว !", "แจ้งเตือน")
                    Exit Sub
                End If
            End If
        End If
        'Listview1
        Color_Listview1()
    End Sub
    ''' <summary>
    ''' Paints rows in white and yellow pairs and publishes the row count in Lbl_Row, which
    ''' CheckButton2_Click reads as the quantity. The loop steps by two up to Count-2, so with 5
    ''' rows it colours rows 0 to 3 and row 4 keeps its current colour.
    ''' </summary>
    Friend Sub Color_Listview1()
        Dim Row As Integer
        For X As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(X).BackColor = Color.White
            ListView1.Items(X + 1).BackColor = Color.LightYellow
        Next
        Row = ListView1.Items.Count
        Lbl_Row.Text = Row
    End Sub
    Private Sub btn_Del_All_Click(sender As Object, e As EventArgs) Handles btn_Del_All.Click
        PlaySoundEffect_Click()
        If confirm("คุณต้องการยกเลิกรายการทั้งหมด ใช่หรือไม่ !", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If
        ' Holds the product ID from Txt_Prd_Id, matched against Prd_ID, so only this product's
        ' serials on this quotation are removed.
        Dim Quotation_ID As String = Txt_Prd_Id.Text
        Try
            Sql = "delete from tb_Quotation_Prd_SN where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND QT_ID='" & LbL_QT_ID.Text & "' AND Prd_ID='" & Quotation_ID & "'"
            If cmd_excuteNonquery() = 0 Then
            Else

            End If
        Catch ex As Exception

        End Try
        ' The list is cleared whether the delete succeeded, failed or threw, because the catch
        ' ignores the error.
        ListView1.Items.Clear()
        Color_Listview1()
        PlaySoundEffect_Delete()
    End Sub

    Private Sub btn_del_Click(sender As Object, e As EventArgs) Handles btn_del.Click
        PlaySoundEffect_Click()
        If ListView1.SelectedItems.Count > 0 Then
            Dim Prd_SN As String
            Prd_SN = ListView1.SelectedItems(0).SubItems(3).Text
            If confirm("   ซีเรียลนัมเบอร์  " & Prd_SN & " " & vbCrLf & vbCrLf & "คุณต้องการลบรายการซีเรียลนี้ ใช่หรือไม่ !", "ยืนยัน") = MsgBoxResult.Yes Then
                ' Prd_SN and Prd_SN_New both come from column 3 of the selected row; the index is
                ' kept so the same row can be removed after the database delete.
                Dim No = ListView1.SelectedItems(0).Index
                Dim Prd_SN_New As String = ListView1.Items(No).SubItems(3).Text
                Try
                    Sql = "delete from tb_Quotation_Prd_SN where Shop_ID=@Shop_ID AND QT_ID=@QT_ID AND Prd_SN=@Prd_SN"
                    ' An empty Swicht_ConnectionString_Control setting selects Cn; any other value
                    ' selects Cn2.
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        cmd = New SqlCommand(Sql, Cn)
                    Else
                        cmd = New SqlCommand(Sql, Cn2)
                    End If
                    cmd.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
                    cmd.Parameters.AddWithValue("@Prd_SN", Prd_SN_New)
                    cmd.Parameters.AddWithValue("@QT_ID", LbL_QT_ID.Text)
                    If cmd.ExecuteNonQuery() = 0 Then
                    Else

                    End If
                Catch ex As Exception

                End Try
                ' The row is removed from the list even if the delete threw, since the exception
                ' is swallowed.
                ListView1.Items.RemoveAt(No)
                PlaySoundEffect_Delete()
            End If
        Else
            msg_error("กรุณาเลือกรายการที่จะลบ !", "ผิดพลาด")
        End If
        'Listview1
        For X As Integer = 0 To ListView1.Items.Count - 1
            ' 1.ToString gives "1", which VB converts back to a number when adding, so index 2
            ' gets the text 3 and the rows are renumbered from 1 with no gaps.
            ListView1.Items(X).Text = (X + 1.ToString)
        Next
        Color_Listview1()
    End Sub

    Private Sub CheckButton2_Click(sender As Object, e As EventArgs) Handles CheckButton2.Click
        Cursor.Current = Cursors.WaitCursor
        ' Lbl_Row is set by Color_Listview1, so "0" means no serials have been listed.
        If Lbl_Row.Text = "0" Then
            msg_confirm("จำนวนชีเรียลไม่ควรเป็นค่า 0  !", "แจ้งเตือน")
            Exit Sub
        End If
        Dim Quotation_ID As String = LbL_QT_ID.Text
        Dim Quotation_Prd_Id As String = Txt_Prd_Id.Text
        Dim Quotation_prd_Name As String = Txt_Prd_Name.Text
        Dim Quotation_Prd_Qty As String = Lbl_Row.Text
        Try 'clear ค่าเก่าออกก่อน
            ' The old serials for this quotation and product are deleted first, so saving twice
            ' does not duplicate rows; a -1 result stops the save before any insert.
            Sql = "delete from tb_Quotation_Prd_SN where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND QT_ID='" & Quotation_ID & "' AND Prd_ID='" & Quotation_Prd_Id & "'"
            If cmd_excuteNonquery() = -1 Then
                Cursor.Current = Cursors.Default
                Exit Sub
            End If
        Catch ex As Exception
        End Try
        For i As Integer = 0 To ListView1.Items.Count - 1
            Dim Prd_ID As String = ListView1.Items(i).SubItems(1).Text
            Dim Prd_Name As String = ListView1.Items(i).SubItems(2).Text
            Dim Prd_SN As String = ListView1.Items(i).SubItems(3).Text

            Dim QT_ID As String = LbL_QT_ID.Text
            Dim Shop_ID As String = Frm_main.StatusLbl_Shop_ID.Text

            Sql = "insert into tb_Quotation_Prd_SN (QT_ID,Prd_ID,prd_Name,Prd_SN,Shop_ID) values (@QT_ID,@Prd_ID,@prd_Name,@Prd_SN,@Shop_ID)"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.AddWithValue("@QT_ID", QT_ID)
            cmd.Parameters.AddWithValue("@Prd_ID", Prd_ID)
            cmd.Parameters.AddWithValue("@prd_Name", Prd_Name)
            cmd.Parameters.AddWithValue("@Prd_SN", Prd_SN)
            cmd.Parameters.AddWithValue("@Shop_ID", Shop_ID)
            ' An insert that affects no rows stops the loop, so rows inserted before it stay
            ' stored and the price form is not shown.
            If cmd.ExecuteNonQuery() = 0 Then
                msg_error("ไม่สามารถบันทึกรายการได้ !", "ผิดพลาด")
                Exit Sub
            End If
        Next
        'แสดงหน้าจอ Quotation
        Try
            ' If no product row exists, Rows(0) throws and the catch below shows its message, so
            ' the price form never opens.
            Sql = "select * from tb_Product where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND prd_ID='" & Quotation_Prd_Id & "'"
            Dim Table As DataTable = cmd_excuteTeDataTable()
            With frm_New_Quotation_Prc_Selec
                .txt_Prd_ID.Text = Table.Rows(0)("prd_ID").ToString
                .Lbl_Prd_Name.Text = Table.Rows(0)("prd_Name").ToString
                .Lbl_Unit.Text = Table.Rows(0)("prd_Unit").ToString
                ' Amounts are shown with thousands separators and two decimals, e.g. 1234.5
                ' becomes "1,234.50".
                .txt_Prd_DisCount.Text = CDbl(Table.Rows(0)("Prd_Discount")).ToString("#,##0.00")
                .txt_Prc_Sale.Text = CDbl(Table.Rows(0)("prd_Sale")).ToString("#,##0.00")
                ' The quantity is the serial count and is made read-only, so the price form cannot
                ' disagree with the scanned serials.
                .txt_Prd_Qty.Text = Lbl_Row.Text
                .btn_Confirm.Visible = True
                .txt_Prd_Qty.ReadOnly = True
                .ShowDialog()
            End With
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            msg_error("กรุณาเลือก รายการสินค้า ! " & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try

    End Sub

    Private Sub Btn_Searth_Click(sender As Object, e As EventArgs) Handles Btn_Searth.Click
        PlaySoundEffect_Click()
        Cursor.Current = Cursors.WaitCursor
        With frm_New_Quotation_prd_SN_Select
            .Lbl_Prd_ID.Text = Txt_Prd_Id.Text
            ' String.Format gets no placeholders here and simply returns the built query; every
            ' serial of the product in this shop is listed, whatever its status.
            Sql = String.Format("select * from tb_Product_Serieal where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND prd_ID='" & Txt_Prd_Id.Text & "'")
            Dim Table As DataTable = cmd_excuteTeDataTable()
            .ListView1.Items.Clear()
            For i = 0 To Table.Rows.Count - 1
                ' Each row shows its running number, product ID, name, serial and status, so the
                ' user can see which serials are still available.
                .ListView1.Items.Add(New ListViewItem(New String() {(.ListView1.Items.Count + 1).ToString, Table.Rows(i)("Prd_ID"), Table.Rows(i)("prd_Name"), Table.Rows(i)("prd_SN"), Table.Rows(i)("prd_SN_Status"), Nothing}))
            Next
            .Color_Lisistview1()
            .ShowDialog()
        End With
    End Sub
End Class
