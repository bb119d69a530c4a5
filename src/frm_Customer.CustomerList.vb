Public Class frm_Customer
    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        PlaySoundEffect_Click()
        ' Prefills the group combo on the new-customer form with the group remembered in user
        ' settings, if one was saved; an empty setting leaves the combo as it is.
        If My.Settings.Mem_Combo_Grp_Customer <> "" Then
            frm_New_Customer.Comb_grp_Cus.Text = My.Settings.Mem_Combo_Grp_Customer
        Else
        End If

        ' Readies the shared new-customer form: a generated ID first, then the remembered group
        ' with its memory checkbox ticked. The credit group is shown, and the form opens modally,
        ' so this handler waits until it closes.
        With frm_New_Customer
            .genarate_CustomerID()
            'เช็คว่าผู้ใช้งานเลือกจำค่ากลุ่มลูกค้าไว้หรือไม่
            If My.Settings.Mem_Combo_Grp_Customer <> "" Then
                .Comb_grp_Cus.Text = My.Settings.Mem_Combo_Grp_Customer
                .Chk_Mem_Grp_Cus.Checked = True
            End If
            .GroupBox2_Credit.Visible = True
            .ShowDialog()
        End With
    End Sub

    Private Sub frm_Customer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fills the list with every customer as soon as the form loads.
        Reset_Listview()
    End Sub

    Friend Sub Reset_Listview()

        ' cmd_excuteTeDataTable takes no argument, so the shared Sql variable must be assigned
        ' just before each call; the same applies to cmd_excuteScalar and cmd_excuteNonquery
        ' below.
        Sql = "select * from tb_Customer Order By Cus_Date ASC"
        Dim dt As DataTable = cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        For i As Integer = 0 To dt.Rows.Count - 1
            ' Each row holds 14 texts; index 3 (Cus_ID) and index 4 (Cus_Name_Last) are read back
            ' by the edit, delete and rename handlers, so this column order must stay in step with
            ' them.
            Dim Arr(0 To 13) As String
            ' Gives a 1-based running number from the current item count, which starts at zero
            ' because the list was just cleared.
            Arr(0) = ListView1.Items.Count + 1
            ' Format_date turns the stored date into yyyy-MM-dd text for display.
            Arr(1) = Format_date(CDate(dt.Rows(i)("Cus_Date")))
            Arr(2) = dt.Rows(i)("Grp_Cus_Name")
            Arr(3) = dt.Rows(i)("Cus_ID")
            Arr(4) = dt.Rows(i)("Cus_Name_Last")
            ' Both address lines are joined with no separator between them.
            Arr(5) = dt.Rows(i)("Cus_Address") & dt.Rows(i)("Cus_Address2")
            Arr(6) = dt.Rows(i)("Cus_Phone")
            Arr(7) = dt.Rows(i)("Cus_Email")
            ' Shows numbers with two decimals and group separators, e.g. 1234.5 becomes 1,234.50
            ' under an English-style culture.
            Arr(8) = CDbl(dt.Rows(i)("Cus_Point")).ToString("#,##0.00")
            Arr(9) = CDbl(dt.Rows(i)("Cus_Point_Value")).ToString("#,##0.00")
            Arr(10) = CDbl(dt.Rows(i)("Cus_Mouney")).ToString("#,##0.00")
            Arr(11) = dt.Rows(i)("Cus_Open_Post")
            ' Cus_Open_Post is read as a number: 0 shows OFF, any other value shows ON.
            If CDbl(Arr(11)) = 0 Then
                Arr(11) = "OFF"
            Else
                Arr(11) = "ON"
            End If
            Arr(12) = dt.Rows(i)("Cus_Token_ID")
            Arr(13) = dt.Rows(i)("Cus_Messages")
            Dim lvi As New ListViewItem(Arr)
            ListView1.Items.Add(lvi)
        Next

        'สลับสีไลน์
        For n As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ' Colours rows in pairs, white then light yellow; with 5 rows n runs 0 and 2, so rows
            ' 0 to 3 are coloured and row 4 keeps its existing colour.
            ListView1.Items(n).BackColor = Color.White
            ListView1.Items(n + 1).BackColor = Color.LightYellow
        Next
    End Sub

    Private Sub ListView_Customer_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        PlaySoundEffect_Click()
        GetData_totexbox()
    End Sub

    Private Sub GetData_totexbox()
        Cursor.Current = Cursors.WaitCursor
        Try

            ' With no focused item this throws, as does Rows(0) when no row matches; the outer
            ' Catch turns both into a select-customer message and skips opening the form.
            Dim indx7 As Integer = ListView1.FocusedItem.Index
            Dim CusID7 As String = ListView1.Items(indx7).SubItems(3).Text
            ' Doubles any single quote so the ID stays inside the N'...' literal.
            Sql = "select * from tb_Customer where Cus_ID=N'" & CusID7.Replace("'", "''") & "'"
            Dim dt7 As DataTable = cmd_excuteTeDataTable()

            With frm_New_Customer
                .txt_Cus_ID.Text = dt7.Rows(0)("Cus_ID").ToString
                .Comb_grp_Cus.Text = dt7.Rows(0)("Grp_Cus_Name").ToString
                .txt_Cus_Name_Last.Text = dt7.Rows(0)("Cus_Name_Last").ToString
                .txt_Cus_Address.Text = dt7.Rows(0)("Cus_Address").ToString
                .txt_Cus_Address2.Text = dt7.Rows(0)("Cus_Address2").ToString
                .txt_Cus_Phone.Text = dt7.Rows(0)("Cus_Phone").ToString
                .txt_Cus_Email.Text = dt7.Rows(0)("Cus_Email").ToString
                .txt_Cus_Tax_ID.Text = dt7.Rows(0)("Cus_Tax_ID").ToString
                .txt_Cus_Point.Text = CDbl(dt7.Rows(0)("Cus_Point")).ToString("#,##0.00")
                ' A nonzero Cus_Credit ticks the credit checkbox; Cus_Print_Post below is handled
                ' the same way.
                If CDbl(dt7.Rows(0)("Cus_Credit")) = 0 Then
                    .Chk_Credit.Checked = False
                Else
                    .Chk_Credit.Checked = True
                End If

                .Txt_Credit_Date.Text = dt7.Rows(0)("Cus_Credit_date").ToString
                .Txt_Cus_Point_value.Text = CDbl(dt7.Rows(0)("Cus_Point_Value")).ToString("#,##0.00")
                .Txt_Mouney_Bath.Text = CDbl(dt7.Rows(0)("Cus_Mouney")).ToString("#,##0.00")
                If CDbl(dt7.Rows(0)("Cus_Print_Post")) = 0 Then
                    .Chk_Print_Post.Checked = False
                Else
                    .Chk_Print_Post.Checked = True
                End If

                ' Clears the picture first so the previous customer's image cannot remain. If
                ' Cus_pic is null or cannot be read as an image, the inner Catch silently leaves
                ' the box empty.
                .PictureBox1.Image = Nothing
                Try
                    Dim imageData7() As Byte = dt7.Rows(0)("Cus_pic")
                    .PictureBox1.Image = Image.FromStream(New System.IO.MemoryStream(imageData7))
                Catch ex As Exception
                End Try

                ' Puts the form into edit mode: the ID cannot be changed, and the update button
                ' replaces the save button.
                .txt_Cus_ID.Enabled = False
                .btn_Save.Visible = False
                .btn_Update_Cus.Visible = True
                .GroupBox2_Credit.Visible = True
            End With
        Catch ex As Exception
            msg_error("กรุณาเลือก CustomerID ! " & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try
        ' Reached only when every field was filled without error, because the Catch exits first.
        frm_New_Customer.ShowDialog()
    End Sub

    Private Sub btn_Edit_User_Acount_Click(sender As Object, e As EventArgs) Handles btn_Edit_User_Acount.Click
        PlaySoundEffect_Click()
        GetData_totexbox()
    End Sub

    Private Sub btn_Delete_User_Account_Click(sender As Object, e As EventArgs) Handles btn_Delete_User_Account.Click
        PlaySoundEffect_Click()
        ' Requires a selection but takes the row from FocusedItem, which is normally the clicked
        ' row.
        If ListView1.SelectedItems.Count > 0 Then
            Dim indx As Integer = ListView1.FocusedItem.Index
            Dim CusID As String = ListView1.Items(indx).SubItems(3).Text
            Dim CusName As String = ListView1.Items(indx).SubItems(4).Text

            'ตรวจสอบบิลเบิกก่อนว่าเคยบันทึกเลขนี้เปิดบิลไปแล้วหรือยัง หากเคยถูกใช้เปิดบิลไปแล้วจะไม่สามารถลบได้อีก
            Sql = "select count (*) from tb_Quotation where Shop_ID=N'" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "' AND Cus_ID= '" & CusID.Replace("'", "''") & "'"
            ' Counts quotation records for this shop and customer; the shop ID comes from the main
            ' form's status label. One or more records blocks the delete with a warning.
            If cmd_excuteScalar() >= 1 Then
                msg_confirm("รหัสลูกค้า " & CusID & " ชื่อ " & CusName & " เคยถูกนำไปใช้ในการเบิกสินค้าภายในแล้ว คุณไม่ควรลบรายการนี้ออก !", "แจ้งเตือน")
                Exit Sub
            End If

            'ตรวจสอบบิลขายก่อนว่าเคยบันทึกเลขนี้เปิดบิลไปแล้วหรือยัง หากเคยถูกใช้เปิดบิลไปแล้วจะไม่สามารถลบได้อีก
            Sql = "select count (*) from tb_Sale where Shop_ID=N'" & Frm_main.StatusLbl_Shop_ID.Text.Replace("'", "''") & "' AND Cus_ID= '" & CusID.Replace("'", "''") & "'"
            ' Does the same check against sales records, so a customer used on any bill of either
            ' kind is never deleted.
            If cmd_excuteScalar() >= 1 Then
                msg_confirm("รหัสลูกค้า " & CusID & " ชื่อ " & CusName & " เคยถูกนำไปใช้ในการเปิดบิลขายแล้ว คุณไม่ควรลบรายการนี้ออก !", "แจ้งเตือน")
                Exit Sub
            End If

            ListView1.Focus()

            'เชคก่อนว่าไม่ใช่ รหัสพื้นฐานห้ามไปลบออก
            If CusID = "0" Then
                ' Customer ID "0" is a built-in record and is refused here. This guard runs only
                ' after both reference checks have passed.
                msg_error("คุณไม่สามารถลบรหัสข้อมูล " & CusID & "  เนื่องจากข้อมูลนี้จำเป็นต้องคงสภาพไว้ใช้งาน !", "ผิดพลาด")
                Exit Sub
            End If


            ' Deletion goes ahead only if the user does not answer No.
            If confirm("คุณต้องการลบข้อมูลลูกค้า หมายเลข ID   " & CusID & " " & vbCrLf & vbCrLf & " ชื่อ   " & CusName & "   ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                Exit Sub
            End If
            Sql = "delete from tb_Customer where Cus_ID = '" & CusID.Replace("'", "''") & "'"
            ' cmd_excuteNonquery is checked for zero, taken here to mean that no row was deleted,
            ' which is reported as a failure.
            If cmd_excuteNonquery() = 0 Then
                msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
                Exit Sub
            End If
            PlaySoundEffect_Delete()
            msg_ok("ลบข้อมูลลูกค้า สำเร็จ", "สำเร็จ")
            ' Refreshes through Search_Data, so the current search text still filters the list
            ' after the delete.
            Search_Data()

        Else
            Cursor.Current = Cursors.Default
            msg_error("กรุณาเลือก รายการ !", "ผิดพลาด")
        End If
    End Sub

    'คำสั่งเปิดการค้นหา
    Friend Sub Search_Data()
        ' The escaped search text fills all five {0} slots, and a row matches if any of the five
        ' columns contains it. An empty box gives '%%', which matches any non-null value. Unlike
        ' Reset_Listview, the query has no Order By.
        Sql = String.Format("select * from tb_Customer where Cus_Name_Last like N'%{0}%' or Cus_Address like N'%{0}%' or Cus_ID like N'%{0}%' or Cus_Phone like N'%{0}%' or Grp_Cus_Name like N'%{0}%'", txt_Search.Text.Replace("'", "''"))
        Dim dt2 As DataTable = cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        For i As Integer = 0 To dt2.Rows.Count - 1
            Dim Arr(0 To 13) As String
            Arr(0) = ListView1.Items.Count + 1
            Arr(1) = Format_date(CDate(dt2.Rows(i)("Cus_Date")))
            Arr(2) = dt2.Rows(i)("Grp_Cus_Name")
            Arr(3) = dt2.Rows(i)("Cus_ID")
            Arr(4) = dt2.Rows(i)("Cus_Name_Last")
            Arr(5) = dt2.Rows(i)("Cus_Address") & dt2.Rows(i)("Cus_Address2")
            Arr(6) = dt2.Rows(i)("Cus_Phone")
            Arr(7) = dt2.Rows(i)("Cus_Email")
            Arr(8) = CDbl(dt2.Rows(i)("Cus_Point")).ToString("#,##0.00")
            Arr(9) = CDbl(dt2.Rows(i)("Cus_Point_Value")).ToString("#,##0.00")
            Arr(10) = CDbl(dt2.Rows(i)("Cus_Mouney")).ToString("#,##0.00")
            Arr(11) = dt2.Rows(i)("Cus_Open_Post")
            If CDbl(Arr(11)) = 0 Then
                Arr(11) = "OFF"
            Else
                Arr(11) = "ON"
            End If
            Arr(12) = dt2.Rows(i)("Cus_Token_ID")
            Arr(13) = dt2.Rows(i)("Cus_Messages")
            Dim lvi As New ListViewItem(Arr)
            ListView1.Items.Add(lvi)
        Next

        '-------- เปลี่ยนสีสลับกัน------------
        For n As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(n).BackColor = Color.White
            ListView1.Items(n + 1).BackColor = Color.LightYellow
        Next
    End Sub

    ''' <summary>
    ''' Reloads the full list and clears the search box for the next search.
    ''' </summary>
    Private Sub CheckButton2_Click(sender As Object, e As EventArgs) Handles CheckButton2.Click
        PlaySoundEffect_Click()
        Reset_Listview()
        txt_Search.Text = ""
        txt_Search.Focus()
    End Sub




    Private Sub btn_Exprot_Excel_Click(sender As Object, e As EventArgs) Handles btn_Exprot_Excel.Click
        PlaySoundEffect_Click()
        ' These are declared outside the Try so the Catch can hand any partly created Excel
        ' objects to Quit_Excel.
        Dim xls As Microsoft.Office.Interop.Excel.Application = Nothing
        Dim WK As Microsoft.Office.Interop.Excel.Workbook = Nothing
        Dim ST As Microsoft.Office.Interop.Excel.Worksheet = Nothing
        Try

            SaveFileDialog1.Title = "Save Excel File"
            SaveFileDialog1.Filter = "Excel files (*.xls)|*.xls|Excel Files (*.xlsx)|*.xlsx"
            SaveFileDialog1.FileName = ""
            ' The dialog result is ignored; a cancel is detected only because FileName was cleared
            ' just above and stays empty.
            SaveFileDialog1.ShowDialog()

            'ตรวจสอบว่าคุณไม่กดยกเลิก
            If SaveFileDialog1.FileName = "" Then
                Exit Sub
            End If

            Cursor.Current = Cursors.WaitCursor
            xls = New Microsoft.Office.Interop.Excel.Application
            xls.Workbooks.Add()
            WK = xls.ActiveWorkbook
            ST = WK.ActiveSheet
            Dim column, row As Integer
            row = 1
            column = 1
            ' Row 1 holds the headers, one cell per list column, starting at column A.
            For n As Integer = 0 To ListView1.Columns.Count - 1  'ListView.Columns.Count = แถวหลัก
                ST.Cells(1, column) = ListView1.Columns(n).Text.ToString
                column += 1
            Next
            ' Data starts at sheet row 2, so list item n goes to row n+2. Only list columns 0 to
            ' 10 are written; the ON/OFF, Cus_Token_ID and Cus_Messages columns are not exported.
            For n As Integer = 0 To ListView1.Items.Count - 1  'แถวย่อย
                ST.Cells(n + 2, 1) = ListView1.Items(n).Text.ToString
                ST.Cells(n + 2, 2) = ListView1.Items(n).SubItems(1).Text
                ST.Cells(n + 2, 3) = ListView1.Items(n).SubItems(2).Text
                ST.Cells(n + 2, 4) = ListView1.Items(n).SubItems(3).Text
                ST.Cells(n + 2, 5) = ListView1.Items(n).SubItems(4).Text
                ST.Cells(n + 2, 6) = ListView1.Items(n).SubItems(5).Text
                ST.Cells(n + 2, 7) = ListView1.Items(n).SubItems(6).Text
                ST.Cells(n + 2, 8) = ListView1.Items(n).SubItems(7).Text
                ST.Cells(n + 2, 9) = ListView1.Items(n).SubItems(8).Text
                ST.Cells(n + 2, 10) = ListView1.Items(n).SubItems(9).Text
                ST.Cells(n + 2, 11) = ListView1.Items(n).SubItems(10).Text

            Next

            ' Saves to the path the user chose, then closes the workbooks and quits Excel before
            ' the COM references are released.
            WK.SaveAs(SaveFileDialog1.FileName)
            xls.Workbooks.Close()
            xls.Quit()
            ' Releases the sheet first, then the workbook, then the application.
            releaseObject(ST)
            releaseObject(WK)
            releaseObject(xls)
            Cursor.Current = Cursors.Default
            msg_ok("ระบบได้ Export to Excel ส่งออกสำเร็จ", "สำเร็จ")
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            Quit_Excel(xls, WK, ST, AddressOf releaseObject)
            msg_error("ผิดพลาด ! " & ex.Message, "ผิดพลาด")
        End Try

    End Sub
    ''' <summary>
    ''' Releases the COM reference held by the runtime wrapper, and any exception is swallowed.
    ''' Setting obj to Nothing only clears this ByVal copy, not the caller's variable. The Finally
    ''' block forces a garbage collection whether or not the release succeeded.
    ''' </summary>
    Private Sub releaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing

        Finally
            GC.Collect()
        End Try
    End Sub

    Private Sub CustomerSettingตงคาขอมลลกคาToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CustomerSettingตงคาขอมลลกคาToolStripMenuItem.Click
        PlaySoundEffect_Click()
        Cursor.Current = Cursors.WaitCursor
        ' Opens the customer point settings form modally, with a wait cursor while it loads.
        frm_Customer_Point.ShowDialog()
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub txt_Search_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_Search.KeyDown
        ' Enter runs the same search as the search button. Handled marks the key as dealt with by
        ' this handler.
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Cursor.Current = Cursors.WaitCursor
            Search_Data()
            Cursor.Current = Cursors.Default
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Cursor.Current = Cursors.WaitCursor
        Search_Data()
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Builds yyyy-MM-dd text from the year part and the MM-dd part. There is no As clause, so the
    ''' result is returned as Object.
    ''' </summary>
    Private Function Format_date(ByVal datetime As Date)
        Dim f_year As String = Format(datetime, "yyyy")
        Dim f_month As String = Format(datetime, "MM-dd")
        Dim f_date As String = f_year & "-" & f_month
        Return f_date
    End Function

    'คำสั่งเรียกเปลี่ยนรหัสลูกค้า
    Private Sub EditToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditToolStripMenuItem.Click
        ' Without a focused row there is no customer to rename, so the handler stops here.
        If Me.ListView1.FocusedItem Is Nothing Then
            msg_error("กรุณาเลือก รายการ !", "ผิดพลาด")
            Exit Sub
        End If
        Dim indx6 As Integer = Me.ListView1.FocusedItem.Index
        Dim CusID As String = ListView1.Items(indx6).SubItems(3).Text
        Dim Cusname As String = ListView1.Items(indx6).SubItems(4).Text
        ' Passes the current ID and name to the change-ID form, which opens modally.
        With frm_Edit_Cus_ID
            .txt_Cus_ID_OLD.Text = CusID
            .Txt_Cus_Name.Text = Cusname
            .ShowDialog()
        End With
    End Sub
End Class
