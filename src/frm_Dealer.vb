' Lists dealer records from tb_Dealer in a ListView filtered by the search box, and from that list
' opens frm_New_Dealer to add or view a dealer, deletes the selected dealer, or exports the list
' to an Excel workbook. Reset_Search_Listview is the shared refresh path: it runs on load, on
' every search keystroke, after the search is cleared and after a successful delete. The selected
' dealer's ID is read from subitem 2, which the refresh fills with DL_ID, so the column order
' there and in the export must stay in step. Each query is staged in the shared Sql variable right
' before cmd_excuteTeDataTable or cmd_excuteNonquery runs it.
Imports DevExpress.XtraBars
Imports Excel = Microsoft.Office.Interop.Excel

Public Class frm_Dealer
    Private Sub frm_Dealer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Reset_Search_Listview()

    End Sub
    Friend Sub Reset_Search_Listview()
        ' The search text is matched as a substring against four columns; single quotes are
        ' doubled so the text stays inside each N'...' literal.
        Sql = String.Format("select * from tb_Dealer where DL_Name like N'%{0}%' or DL_Address like N'%{0}%' or DL_ID like N'%{0}%' or DL_Phone like N'%{0}%'", txt_Search.Text.Replace("'", "''"))
        Dim dt As DataTable = cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        For i As Integer = 0 To dt.Rows.Count - 1
            ' Eight slots, but only indexes 0 to 6 are filled, the same seven cells the Excel
            ' export reads.
            Dim arr(7) As String
            ' Row numbers come from the running item count, so they start at 1 after the Clear
            ' above.
            arr(0) = ListView1.Items.Count + 1
            arr(1) = dt.Rows(i).Item("DL_Date")
            arr(2) = dt.Rows(i).Item("DL_ID")
            arr(3) = dt.Rows(i).Item("DL_Name")
            arr(4) = dt.Rows(i).Item("DL_Address") & " " & dt.Rows(i).Item("DL_Address2")
            arr(5) = dt.Rows(i).Item("DL_Phone")
            arr(6) = dt.Rows(i).Item("DL_Email")
            Dim itm As New ListViewItem(arr)
            ListView1.Items.Add(itm)
        Next

        '-----------------ระบบสี--------------------------
        For y As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(y).BackColor = Color.White
            ListView1.Items(y + 1).BackColor = Color.LightYellow
        Next
    End Sub


    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        PlaySoundEffect_Click()

        ' The ID box is enabled and genarate_CustomerID is called before the modal dialog opens;
        ' the list here is not refreshed after it closes.
        With frm_New_Dealer
            .txt_DL_ID.Enabled = True
            .genarate_CustomerID()
            .ShowDialog()
        End With
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        PlaySoundEffect_Click()
        GetData_totexbox()
    End Sub

    Private Sub GetData_totexbox()
        If ListView1.SelectedItems.Count > 0 Then
            ' The row is taken from FocusedItem, while the guard above checks SelectedItems.
            Dim index As Integer = ListView1.FocusedItem.Index
            Dim get_ID_Dealer As String = ListView1.Items(index).SubItems(2).Text
            ' The full record is re-read by DL_ID because the list lacks DL_Tax_ID and merges the
            ' two address fields.
            Sql = "select * from tb_Dealer where DL_ID=N'" & get_ID_Dealer.Replace("'", "''") & "'"
            Dim dt As DataTable = cmd_excuteTeDataTable()
            With frm_New_Dealer
                .txt_DL_ID.Text = dt.Rows(0).Item("DL_ID").ToString
                .txt_DL_Name.Text = dt.Rows(0).Item("DL_Name").ToString
                .txt_DL_Address.Text = dt.Rows(0).Item("DL_Address").ToString
                .txt_DL_Address2.Text = dt.Rows(0).Item("DL_Address2").ToString
                .txt_DL_Phone.Text = dt.Rows(0).Item("DL_Phone").ToString
                .txt_DL_Email.Text = dt.Rows(0).Item("DL_Email").ToString
                .txt_DL_Tax_ID.Text = dt.Rows(0).Item("DL_Tax_ID").ToString
                ' The ID box is locked and the Save button hidden before the dialog opens.
                .txt_DL_ID.Enabled = False
                .btn_Save.Visible = False
            End With
        Else
            Cursor.Current = Cursors.Default
            msg_error("กรุณาเลือก รายการ !", "ผิดพลาด")
            Exit Sub
        End If
        ' Reached only when the fields were filled, since the Else branch exits first.
        frm_New_Dealer.ShowDialog()

    End Sub

    Private Sub btn_Edit_Click(sender As Object, e As EventArgs) Handles btn_Edit.Click
        PlaySoundEffect_Click()
        GetData_totexbox()
    End Sub

    Private Sub CheckButton2_Click(sender As Object, e As EventArgs) Handles CheckButton2.Click
        PlaySoundEffect_Click()

        txt_Search.Text = ""
        Reset_Search_Listview()
    End Sub

    Private Sub btn_Delete_Click(sender As Object, e As EventArgs) Handles btn_Delete.Click
        PlaySoundEffect_Click()

        If ListView1.SelectedItems.Count > 0 Then
            Dim index As Integer = ListView1.FocusedItem.Index
            Dim get_ID_Dealer As String = ListView1.Items(index).SubItems(2).Text
            Dim get_NAME_Dealer As String = ListView1.Items(index).SubItems(3).Text
            ListView1.Focus()
            If confirm("คุณต้องการลบข้อมูลผู้จำหน่าย หมายเลข ID   " & get_ID_Dealer & " " & vbNewLine & vbNewLine &
                   " ชื่อ   " & get_NAME_Dealer & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If

            ' A return of 0 is reported as a failure; any other value plays the delete sound and
            ' rebuilds the list so the row disappears.
            Sql = "delete from tb_Dealer where DL_ID = '" + get_ID_Dealer.Replace("'", "''") + "'"
            If cmd_excuteNonquery() = 0 Then

                msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
            Else

                PlaySoundEffect_Delete()
                msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
                Reset_Search_Listview()

            End If
        Else
            Cursor.Current = Cursors.Default
            msg_error("กรุณาเลือก รายการ !", "ผิดพลาด")

        End If
    End Sub

    ''' <summary>
    ''' Every keystroke runs a fresh database query and rebuilds the whole list.
    ''' </summary>
    Private Sub txt_Search_TextChanged(sender As Object, e As EventArgs) Handles txt_Search.TextChanged
        Reset_Search_Listview()
    End Sub

    Private Sub btn_Exprot_Excel_Click(sender As Object, e As EventArgs) Handles btn_Exprot_Excel.Click
        PlaySoundEffect_Click()
        Dim oExcel As Excel.Application = Nothing
        Dim oBook As Excel.Workbook = Nothing
        Dim oSheet As Excel.Worksheet = Nothing
        Try
            SaveFileDialog1.Title = "Save Excel File"
            SaveFileDialog1.Filter = "Excel files (*.xls)|*.xls|Excel Files (*.xlsx)|*.xlsx"

            ' Cancel or an empty file name exits before Excel is started, so no COM objects need
            ' releasing on those paths.
            If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            If SaveFileDialog1.FileName = "" Then Exit Sub

            Cursor.Current = Cursors.WaitCursor

            oExcel = New Excel.Application
            oExcel.Workbooks.Add()
            oBook = oExcel.ActiveWorkbook

            oSheet = oBook.ActiveSheet

            Dim r = 1

            'Column Header

            Dim c = 1

            ' Row 1 holds the column headers, written left to right from column 1.
            For i As Integer = 0 To ListView1.Columns.Count - 1

                oSheet.Cells(1, c) = ListView1.Columns(i).Text.ToString

                c += 1

            Next

            ' List item i goes to sheet row i + 2, just under the header row.
            For i As Integer = 0 To ListView1.Items.Count - 1

                oSheet.Cells(i + 2, 1) = ListView1.Items(i).Text.ToString
                oSheet.Cells(i + 2, 2) = ListView1.Items(i).SubItems(1).Text
                oSheet.Cells(i + 2, 3) = ListView1.Items(i).SubItems(2).Text
                oSheet.Cells(i + 2, 4) = ListView1.Items(i).SubItems(3).Text
                oSheet.Cells(i + 2, 5) = ListView1.Items(i).SubItems(4).Text
                oSheet.Cells(i + 2, 6) = ListView1.Items(i).SubItems(5).Text
                oSheet.Cells(i + 2, 7) = ListView1.Items(i).SubItems(6).Text

            Next

            oBook.SaveAs(SaveFileDialog1.FileName)
            oExcel.Workbooks.Close()
            oExcel.Quit()

            ' References are released sheet first, then workbook, then the application.
            releaseObject(oSheet)
            releaseObject(oBook)
            releaseObject(oExcel)
            Cursor.Current = Cursors.Default

            msg_ok("ระบบได้ Export to Excel ส่งออกสำเร็จ", "สำเร็จ")

        Catch ex As Exception
            Cursor.Current = Cursors.Default
            ' Quit_Excel receives whichever objects were created before the failure, so any of
            ' them may still be Nothing, plus releaseObject as the release routine.
            Quit_Excel(oExcel, oBook, oSheet, AddressOf releaseObject)
            msg_error("ผิดพลาด ! " & ex.Message, "ผิดพลาด")
        End Try

    End Sub
    ''' <summary>
    ''' Exceptions from ReleaseComObject are swallowed and GC.Collect runs on every call; since obj
    ''' is ByVal, setting it to Nothing clears only the local copy.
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

End Class
