' Handles the account-book list on the form. The type combo and the search box rerun Search_Data,
' and the panel buttons open or close the filter panel. Sen_To_Excel reloads every tb_Book_Bank
' row into ListView1 as 14 text columns, and Export_To_Excell then copies the list's headers and
' those columns into a new Excel workbook through COM interop. The shared Sql field must be set
' just before each cmd_excuteTeDataTable or cmd_excuteScalar call, because those helpers take no
' query argument.
Imports Microsoft.Office.Interop
Partial Public Class frm_insert_Mouney
    Inherits DevExpress.XtraEditors.XtraForm

#Region "ตารางสำหรับตรวจตารางสมุดบัญชี"

    ''' <summary>
    ''' Choosing "ผลรวมรายการ" turns off all three print entry points, and any other choice turns
    ''' them back on. In both cases the list is then searched again.
    ''' </summary>
    Private Sub Combo_Type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Type.SelectedIndexChanged
        If Combo_Type.Text = "ผลรวมรายการ" Then
            Btn_Print_Preview.Enabled = False
            PrintPreviewพมพออกรายงานToolStripMenuItem.Enabled = False
            Btn_Print_Report_Date.Enabled = False
        Else
            Btn_Print_Preview.Enabled = True
            PrintPreviewพมพออกรายงานToolStripMenuItem.Enabled = True
            Btn_Print_Report_Date.Enabled = True
        End If
        Search_Data()
    End Sub
    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Chr(13) is the Enter key. Marking it handled keeps the key from reaching the text box,
        ' so only the search runs.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Search_Data()
        End If
    End Sub
    Private Sub txt_Search_GotFocus(sender As Object, e As EventArgs) Handles txt_Search.GotFocus
        ' The box shows its own placeholder text. Focus clears it only on an exact match, so typed
        ' text stays, and Leave puts the gray placeholder back only when the box is empty.
        If txt_Search.Text = "รายการ / หมายเหตุ" Then
            txt_Search.Text = ""
            txt_Search.ForeColor = Color.Black
        Else
            txt_Search.ForeColor = Color.Black
        End If
        Change_LANG_Thai()
    End Sub

    Private Sub txt_Search_Leave(sender As Object, e As EventArgs) Handles txt_Search.Leave
        If txt_Search.Text = "" Then
            txt_Search.Text = "รายการ / หมายเหตุ"
            txt_Search.ForeColor = Color.Gray
        Else
            txt_Search.ForeColor = Color.Black
        End If
    End Sub
    Private Sub Color_Lisview()
        For I = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items.Item(I).BackColor = Color.White
            ListView1.Items.Item(I + 1).BackColor = Color.LightYellow
        Next
        For D = 0 To ListView1.Items.Count - 1
            Dim e = ListView1.Items(D).SubItems(4).Text
            If e = "รายจ่าย" Then
                ListView1.Items(D).ForeColor = Color.Red
            Else
                ListView1.Items(D).ForeColor = Color.Green
            End If
        Next

    End Sub
    ''' <summary>
    ''' Btn_Dow opens the panel to 377, while the group-click handlers open it to 260. The closed
    ''' height of 26 is what those handlers test for, so a click on a group only opens a panel that
    ''' is closed.
    ''' </summary>
    Private Sub Btn_Dow_Click(sender As Object, e As EventArgs) Handles Btn_Dow.Click
        Btn_Dow.Visible = False
        Btn_UP.Visible = True
        PanelControl1.Height = 377
    End Sub
    Private Sub Btn_UP_Click(sender As Object, e As EventArgs) Handles Btn_UP.Click
        Btn_UP.Visible = False
        Btn_Dow.Visible = True
        PanelControl1.Height = 26
    End Sub
    Private Sub GroupControl2_Click(sender As Object, e As EventArgs) Handles GroupControl2.Click
        If PanelControl1.Height = 26 Then
            Btn_Dow.Visible = False
            Btn_UP.Visible = True
            PanelControl1.Height = 260
        End If
    End Sub

    Private Sub GroupControl1_Click(sender As Object, e As EventArgs) Handles GroupControl1.Click
        If PanelControl1.Height = 26 Then
            Btn_Dow.Visible = False
            Btn_UP.Visible = True
            PanelControl1.Height = 260
        End If
    End Sub
    Private Sub ToolStrip_Open_Lis_Prd_Click(sender As Object, e As EventArgs)
        PlaySoundEffect_Click()
        Sen_To_Excel()
    End Sub

#End Region
#Region "ยอดเงิน รับ จ่าย ทั้งหมด"

    Private Sub Sen_To_Excel()
        ' Saying no leaves before the list is cleared, so the current search results stay on
        ' screen.
        If confirm("คุณต้องการ ส่งข้อมูลทั้งหมดออกไปยัง Excel ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor
        Sql = String.Format("select * from tb_Book_Bank Order By Date ASC")
        Dim Dt1 As DataTable = cmd_excuteTeDataTable()

        ' The list is replaced with the whole table in date order, so it shows all rows afterward,
        ' even if the save dialog is cancelled. Detail(0) is a 1-based running number taken from
        ' the growing item count.
        ListView1.Items.Clear()
        For no = 0 To Dt1.Rows.Count - 1
            Dim Detail(13) As String
            Detail(0) = CStr(ListView1.Items.Count + 1)
            ' CStr on a DBNull field throws. A row with a null column stops the loop and leaves
            ' the list only partly filled.
            Detail(1) = CStr(Dt1.Rows(no)("Date"))
            Detail(2) = CStr(Dt1.Rows(no)("Bills"))
            Detail(3) = CStr(Dt1.Rows(no)("Book_Name"))
            Detail(4) = CStr(Dt1.Rows(no)("Type"))
            Detail(5) = CStr(Dt1.Rows(no)("Detail"))
            Detail(6) = CDbl(Dt1.Rows(no)("Qty")).ToString("#,##0")
            Detail(7) = CDbl(Dt1.Rows(no)("M_RCV")).ToString("#,##0.00")
            Detail(8) = CDbl(Dt1.Rows(no)("M_Pay")).ToString("#,##0.00")
            ' Totals take Qty from the row and the amounts from the formatted text, so parsing
            ' relies on the current culture's separators. For example, Qty 2 and M_RCV "1,250.50"
            ' give 2,501.00. A fractional Qty is multiplied as stored.
            Dim Total_RV = CDbl(Dt1.Rows(no)("Qty")) * CDbl(Detail(7))
            Dim Total_Pay = CDbl(Dt1.Rows(no)("Qty")) * CDbl(Detail(8))
            Detail(9) = Total_RV.ToString("#,##0.00")
            Detail(10) = Total_Pay.ToString("#,##0.00")
            Detail(11) = CStr(Dt1.Rows(no)("Remark"))
            Detail(12) = CStr(Dt1.Rows(no)("EM_RCV"))
            Detail(13) = CStr(Dt1.Rows(no)("EM_Pay"))
            Dim LV As New ListViewItem(Detail)
            ListView1.Items.Add(LV)
        Next
        ' The export reads only from ListView1, so it writes exactly what was just loaded.
        Export_To_Excell()
    End Sub

    Private Sub Export_To_Excell()
        Dim xls As Excel.Application = Nothing
        Dim w_Book As Excel.Workbook = Nothing
        Dim w_sheet As Excel.Worksheet = Nothing
        Try
            SaveFileDialog1.Title = "Save Excel File"
            SaveFileDialog1.Filter = "Excel files (*.xls)|*.xls|Excel Files (*.xlsx)|*.xlsx"
            If SaveFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
            If SaveFileDialog1.FileName = "" Then Exit Sub
            Cursor.Current = Cursors.WaitCursor
            xls = New Excel.Application
            xls.Workbooks.Add()

            w_Book = xls.ActiveWorkbook
            w_sheet = w_Book.ActiveSheet
            Dim Row As Integer = 1
            Dim Col As Integer = 1
            ' Headers go in sheet row 1 and data starts at row 2. List row No therefore lands on
            ' sheet row No + 2, and Text plus SubItems 1 to 13 fill sheet columns 1 to 14.
            For col_H = 0 To ListView1.Columns.Count - 1 Step 1
                w_sheet.Cells(1, Col) = ListView1.Columns.Item(col_H).Text.ToString
                Col = Col + 1
            Next
            For No = 0 To ListView1.Items.Count - 1 Step 1
                ' Every cell gets the formatted display text, including the thousands separators,
                ' not the raw numbers.
                w_sheet.Cells(No + 2, 1) = ListView1.Items.Item(No).Text.ToString
                w_sheet.Cells(No + 2, 2) = ListView1.Items.Item(No).SubItems(1).Text
                w_sheet.Cells(No + 2, 3) = ListView1.Items.Item(No).SubItems(2).Text
                w_sheet.Cells(No + 2, 4) = ListView1.Items.Item(No).SubItems(3).Text
                w_sheet.Cells(No + 2, 5) = ListView1.Items.Item(No).SubItems(4).Text
                w_sheet.Cells(No + 2, 6) = ListView1.Items.Item(No).SubItems(5).Text
                w_sheet.Cells(No + 2, 7) = ListView1.Items.Item(No).SubItems(6).Text
                w_sheet.Cells(No + 2, 8) = ListView1.Items.Item(No).SubItems(7).Text
                w_sheet.Cells(No + 2, 9) = ListView1.Items.Item(No).SubItems(8).Text
                w_sheet.Cells(No + 2, 10) = ListView1.Items.Item(No).SubItems(9).Text
                w_sheet.Cells(No + 2, 11) = ListView1.Items.Item(No).SubItems(10).Text
                w_sheet.Cells(No + 2, 12) = ListView1.Items.Item(No).SubItems(11).Text
                w_sheet.Cells(No + 2, 13) = ListView1.Items.Item(No).SubItems(12).Text
                w_sheet.Cells(No + 2, 14) = ListView1.Items.Item(No).SubItems(13).Text
            Next
            ' The workbook is saved to the chosen path before Excel is closed. The COM wrappers
            ' are then released, sheet first and application last.
            w_Book.SaveAs(SaveFileDialog1.FileName)
            xls.Workbooks.Close()
            xls.Quit()
            releaseObject(w_sheet)
            releaseObject(w_Book)
            releaseObject(xls)
            Cursor.Current = Cursors.Default
            msg_ok("ระบบได้ Export to Excel ส่งออกสำเร็จ", "สำเร็จ")
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            ' Quit_Excel gets whichever objects exist when the failure happens, some of which may
            ' still be Nothing, along with releaseObject as the release routine.
            Quit_Excel(xls, w_Book, w_sheet, AddressOf releaseObject)
            msg_error("เกิดความผิดพลาด ในขั้นตอน !  " & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' ReleaseComObject lowers the runtime wrapper's reference count. Any exception it raises is
    ''' swallowed, and GC.Collect runs in Finally whether or not the release worked.
    ''' </summary>
    Private Sub releaseObject(obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub

    Private Sub Btn_Print_Preview_Click_1(sender As Object, e As EventArgs) Handles Btn_Print_Preview.Click
        PlaySoundEffect_Click()
        ' COUNT(Shop_Name) skips null names, so the preview opens only when at least one shop name
        ' is stored. Otherwise the settings form opens as a modal dialog.
        Sql = "select count (Shop_Name) from tb_Shop"
        If cmd_excuteScalar() > 0 Then
            Print_Preview_Bill_Money()
        Else
            msg_error("กรุณาตั้งชื้อ ร้านหรือบริษัทของท่าน !", "ผิดพลาด")
            frm_Program_Setting.ShowDialog()
        End If
    End Sub

    Private Sub PrintPreviewพมพออกรายงานToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintPreviewพมพออกรายงานToolStripMenuItem.Click
        ' The menu item calls Print_Preview instead of Print_Preview_Bill_Money and does not run
        ' the shop-name check.
        PlaySoundEffect_Click()
        Print_Preview()
    End Sub

#End Region
End Class
