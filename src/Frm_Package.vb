''' <summary>
''' Lists the current shop's bundles and lets the user search them. It also opens the bundle editor
''' for new or existing bundles, deletes them, and prints their barcodes, taking the bundle's PK_ID
''' from column 2 of the focused row.
''' </summary>
Public Class frm_Package
    Private Sub frm_Package_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Filling the list on open runs the same query as the search button, with the box still
        ' empty, so every bundle of the shop is shown.
        Call searth()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call searth()
    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Code 13 is Enter. Marking it handled keeps the key from reaching the text box.
        If Asc(e.KeyChar) = 13 Then
            e.Handled = True
            Call searth()
        End If
    End Sub
    Friend Sub searth()
        ' Every search is limited to the current shop's bundles. Quotes in the search text are
        ' doubled so they stay inside the LIKE pattern. An empty search box matches every bundle
        ' of the shop. Newest bundles come first.
        Sql = "
    SELECT 
        FORMAT(TRY_CONVERT(date, PK_Date), 'dd MMM yy', 'th-TH') AS PK_DateTH,
        *
    FROM tb_Package
    WHERE Shop_ID = N'" & Frm_main.StatusLbl_Shop_ID.Text & "'
      AND (
            PK_ID LIKE N'%" & txt_Search.Text.Replace("'", "''") & "%'
         OR PK_Name LIKE N'%" & txt_Search.Text.Replace("'", "''") & "%'
         OR PK_Remark LIKE N'%" & txt_Search.Text.Replace("'", "''") & "%'
      )
    ORDER BY PK_Date DESC"

        ' The query is passed through Sql, which is assigned just before each call to the query
        ' helpers in this form.
        Dim DtSearch As DataTable = cmd_excuteTeDataTable()

        ' The list is cleared before the row check, so an empty result leaves an empty list.
        ListView1.Items.Clear()
        If DtSearch.Rows.Count > 0 Then
            '-เริ่มต้น ประกาศตัวเปรเก็บ
            Dim AddNumber1, AddNumber2, AddNumber3 As Double
            '-----------
            '--เลือกข้อมูล--รายการสินค้า
            For i As Integer = 0 To DtSearch.Rows.Count - 1

                ' The eleven slots follow the ListView column order. Slot 2 holds PK_ID, which
                ' edit, delete and barcode printing read back through SubItems(2).
                Dim MyarrList_Items(10) As String
                ' The row number is the count of items already added plus one, so rows are
                ' numbered 1, 2, 3 in query order; clearing the list first makes numbering start
                ' at 1.
                MyarrList_Items(0) = ListView1.Items.Count + 1
                '-------------------------
                MyarrList_Items(1) = DtSearch.Rows(i)("PK_DateTH")
                MyarrList_Items(2) = DtSearch.Rows(i)("PK_ID")
                MyarrList_Items(3) = DtSearch.Rows(i)("PK_Name")
                MyarrList_Items(4) = DtSearch.Rows(i)("PK_Remark")
                ' Quantity is shown as a whole number with thousands separators, so 1234 becomes
                ' 1,234.
                MyarrList_Items(5) = CDbl(DtSearch.Rows(i)("PK_Qty")).ToString("#,##0")
                '--------
                MyarrList_Items(6) = CDbl(DtSearch.Rows(i)("PK_Total_Sale")).ToString("#,##0.00")
                MyarrList_Items(7) = CDbl(DtSearch.Rows(i)("PK_Discount")).ToString("#,##0.00")
                '----------
                AddNumber1 = CDbl(MyarrList_Items(6)) - CDbl(MyarrList_Items(7))
                MyarrList_Items(8) = AddNumber1.ToString("#,##0.00")
                '----------
                AddNumber2 = AddNumber1 * 7 / 100
                MyarrList_Items(9) = AddNumber2.ToString("#,##0.00")
                '-------
                AddNumber3 = AddNumber1 + AddNumber2
                MyarrList_Items(10) = AddNumber3.ToString("#,##0.00")

                '-----แสดงข้อมูล
                Dim lvi As New ListViewItem(MyarrList_Items)
                ListView1.Items.Add(lvi)

            Next
            '----------สลับสีแถว
            For i As Integer = 0 To ListView1.Items.Count - 2 Step 2
                ListView1.Items.Item(i).BackColor = Color.White
                ListView1.Items.Item(i + 1).BackColor = Color.LightYellow
            Next
        End If
    End Sub

    Private Sub btn_Refrest_Click(sender As Object, e As EventArgs) Handles btn_Refrest.Click
        PlaySoundEffect_Click()
        ' Clearing the box before searching makes the refreshed list show every bundle of the
        ' shop.
        txt_Search.Text = ""
        txt_Search.Focus()
        Call searth()
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        PlaySoundEffect_Click()
        GetData_totexbox()
    End Sub
    Private Sub GetData_totexbox()
        ' The wait cursor stays while the editor is loaded and shown; it is reset on the
        ' no-selection path and again after the dialog returns.
        Cursor.Current = Cursors.WaitCursor
        If ListView1.SelectedItems.Count > 0 Then
            ' The row used is the focused one, and column 2 of it is PK_ID.
            Dim i As Integer = ListView1.FocusedItem.Index
            Dim My_PK_ID As String = ListView1.Items(i).SubItems(2).Text

            '----ตารางแม่
            Sql = "select * from tb_Package where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND PK_ID='" & My_PK_ID.Replace("'", "''") & "'"
            ' The bundle is looked up by both shop and PK_ID, matching the shop filter used for
            ' the list.
            Dim DtGetdata As DataTable = cmd_excuteTeDataTable()

            With frm_New_Package
                ' The editor's text boxes are filled from the first returned row.
                .txt_PK_ID.Text = DtGetdata.Rows(0)("PK_ID").ToString
                .txt_PK_Remark.Text = DtGetdata.Rows(0)("PK_Remark").ToString
                .txt_PK_Name.Text = DtGetdata.Rows(0)("PK_Name").ToString

                '--ตารางลูก
                Sql = "select * from tb_Package_Detail where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND PK_ID='" & My_PK_ID.Replace("'", "''") & "'"
                ' Detail rows for the same shop and PK_ID fill the editor's item list, which is
                ' cleared first so rows from an earlier opening do not remain.
                Dim DtGetdata_detail As DataTable = cmd_excuteTeDataTable()

                '----
                .ListView1.Items.Clear()
                For r As Integer = 0 To DtGetdata_detail.Rows.Count - 1

                    Dim MyarrList_Items(10) As String
                    ' Item rows in the editor list are numbered from 1, the same way as the main
                    ' list.
                    MyarrList_Items(0) = .ListView1.Items.Count + 1
                    '-------------------------
                    MyarrList_Items(1) = DtGetdata_detail.Rows(r)("prd_id")
                    MyarrList_Items(2) = DtGetdata_detail.Rows(r)("prd_name")
                    MyarrList_Items(3) = DtGetdata_detail.Rows(r)("prd_unit")
                    MyarrList_Items(4) = CDbl(DtGetdata_detail.Rows(r)("prd_Qty")).ToString("#,##0.00")
                    MyarrList_Items(5) = CDbl(DtGetdata_detail.Rows(r)("Prd_Sale")).ToString("#,##0.00")

                    ' Discount is shown with three decimals, while the other amounts use two.
                    MyarrList_Items(6) = CDbl(DtGetdata_detail.Rows(r)("prd_Discount")).ToString("#,##0.000")

                    '--------
                    Dim SumTotal = CDbl(DtGetdata_detail.Rows(r)("prd_Qty")) * CDbl(DtGetdata_detail.Rows(r)("Prd_Sale")) - CDbl(DtGetdata_detail.Rows(r)("prd_Discount"))

                    MyarrList_Items(7) = SumTotal.ToString("#,##0.00")

                    '-----แสดงข้อมูล
                    Dim lvi As New ListViewItem(MyarrList_Items)
                    .ListView1.Items.Add(lvi)
                Next
                '--เรียกใช้เลขเรียง
                .Call_Total()
                .Color_Listview1()
                '----------
                .txt_PK_ID.Enabled = False
                ' ShowDialog blocks, so the cursor reset below happens only after the editor
                ' closes.
                .ShowDialog()

            End With


        Else
            Cursor.Current = Cursors.Default
            ' Without a selected row nothing is loaded, and the user is asked to pick one.
            msg_error("กรุณาเลือก รายการ !", "ผิดพลาด")
            Exit Sub
        End If
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub btn_Edit_Click(sender As Object, e As EventArgs) Handles btn_Edit.Click
        PlaySoundEffect_Click()
        Call GetData_totexbox()
    End Sub

    Private Sub btn_Delete_Click(sender As Object, e As EventArgs) Handles btn_Delete.Click
        PlaySoundEffect_Click()
        Cursor.Current = Cursors.WaitCursor
        If ListView1.SelectedItems.Count > 0 Then
            Dim i As Integer = ListView1.FocusedItem.Index
            Dim My_PK_ID As String = ListView1.Items(i).SubItems(2).Text
            ' The name from column 3 is used only in the confirmation text.
            Dim My_ProductName As String = ListView1.Items(i).SubItems(3).Text

            ListView1.Focus()

            ' Answering No leaves both tables untouched, since both deletes come after this check.
            If confirm("คุณต้องการลบข้อมูล แพ็คเกจ   " & My_PK_ID & " " & vbNewLine & vbNewLine & " ชื่อรายการ  " & My_ProductName & "   ใช่หรือไม่ ?" _
                     , "ยืนยัน") = vbNo Then Exit Sub

            '--ลบตารางลูก
            Sql = "delete from tb_Package_Detail where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND PK_ID = '" & My_PK_ID.Replace("'", "''") & "'"
            ' Detail rows are deleted first. Only a -1 result stops here, so a bundle with no
            ' detail rows still goes on to the header delete.
            If cmd_excuteNonquery() = -1 Then
                msg_error("ไม่สามารถลบข้อมูล tb_Package_Detail ได้ !", "ผิดพลาด")
                Exit Sub
            End If

            '--ลบตารางแม้
            Sql = "delete from tb_Package where Shop_ID='" & Frm_main.StatusLbl_Shop_ID.Text & "' AND PK_ID = '" & My_PK_ID.Replace("'", "''") & "'"
            ' For the header, a result of 0 affected rows is treated as failure, and the list is
            ' then not refreshed.
            If cmd_excuteNonquery() = 0 Then
                msg_error("ไม่สามารถลบข้อมูล tb_Package ได้ !", "ผิดพลาด")
                Exit Sub
            End If

            PlaySoundEffect_Delete()
            msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
            ' Re-running the search with the current search text refreshes the list, so the
            ' deleted row disappears.
            Call searth()

        Else
            Cursor.Current = Cursors.Default

            msg_error("กรุณาเลือก รายการ !", "ผิดพลาด")
            Exit Sub

        End If
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        PlaySoundEffect_Click()
        Cursor.Current = Cursors.WaitCursor

        With frm_New_Package
            ' Unlocking PK_ID lets a key be typed for a new bundle.
            .txt_PK_ID.Enabled = True
            .ShowDialog()
        End With

    End Sub

    Private Sub ToolStrip_print_Barcode_Click(sender As Object, e As EventArgs) Handles ToolStrip_print_Barcode.Click
        ' Any exception while reading the row or opening the print form is shown as an error
        ' message instead of leaving the handler.
        Try
            ' กดนอก ListView ก็ยังปิดได้
            If ListView1.FocusedItem Is Nothing Then Exit Sub
            Dim i As Integer = ListView1.FocusedItem.Index
            Dim My_PK As String = ListView1.Items(i).SubItems(2).Text
            Dim My_PK_Name As String = ListView1.Items(i).SubItems(3).Text

            ' Using disposes the print form once its dialog closes.
            Using f As New frm_PrintBarcode_prd()
                ' The barcode form gets the PK_ID and name from columns 2 and 3 of the focused row
                ' before its dialog opens.
                f.LoadPackage(My_PK, My_PK_Name)
                f.ShowDialog()
            End Using

        Catch ex As Exception
            msg_error(ex.Message, "ผิดพลาด")
        End Try
    End Sub

End Class
