''' <summary>
''' Shows money-transfer rows for a shop and date range, lets the user tick rows, and posts the
''' ticked rows either as a receipt confirmation or, in reversing mode, as an undo of that
''' confirmation. On load the form checks the account's rights, then Get_datagridview fills the grid
''' and Calcula totals the ticked amounts. SaveClick collects the ticked rows through
''' SelectedMoneyItems, checks the reason text, and passes everything to MoneyPost with the request
''' token. The saving flag blocks reloads, row toggles and closing while a post runs.
''' </summary>
Public Class frm_Bil_Transfer_conf

    Private request As Guid = Guid.NewGuid()
    Private reversing As Boolean
    Private saving As Boolean

    Private Sub MoneyConfirmLoaded(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.Icon = My.Resources.Home_icon
            DataGridView1.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
            DataGridView1.RowTemplate.Height = 28
            ' The mode comes from the button caption set before load. A match with the fixed edit
            ' caption switches every query, column and post to the UNCONFIRM path.
            reversing = Btn_2.Text = "แก้ไขยืนยันรับเงินโอน"
            Dim account = M_Money_Workflow.MoneyAccount()
            ' Both modes need Shop_ID "S01" and CanReceive 1. Reversing also needs CanEdit 1;
            ' otherwise the throw lands in the Catch below.
            If (CStr(account("Shop_ID")) <> "S01" OrElse CInt(account("CanReceive")) <> 1) OrElse
               (reversing AndAlso CInt(account("CanEdit")) <> 1) Then
                Throw New InvalidOperationException("เฉพาะสำนักงานใหญ่ที่มีสิทธิ์รับเงินหรือคืนสถานะ")
            End If
            Lbl_Title.Text = If(reversing, "คืนสถานะรับเงิน · ต้องมีสิทธิ์และระบุเหตุผล", "ยืนยันรับเงิน · ตรวจรายการกับเงินเข้าบัญชีจริงก่อนยืนยัน")
            TxtMoneyReason.Enabled = True
            M_Money_Workflow.MoneyFormatGrid(DataGridView1)
            Get_datagridview()
        Catch ex As Exception
            ' Disabling the action button stops a form that failed its checks or its first load
            ' from posting anything.
            Btn_2.Enabled = False
            M_cd.msg_error("เปิดรายการรับเงินไม่สำเร็จ: " & ex.Message, "ผิดพลาด")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub


    '==================================================================================================================================================================================
    '============================================================ Load Data Screen ====================================================================================================
    Friend Sub Get_datagridview()
        ' Skips reloading while a post runs, so the rows and token being sent stay unchanged.
        If saving Then Exit Sub
        Dim table = M_Money_Workflow.MoneyRead(Lbl_Shop_id.Text, DateTimePicker1.Value, DateTimePicker2.Value,
                                               If(reversing, "UNCONFIRM", "CONFIRM"))
        DataGridView1.Rows.Clear()
        For Each row As DataRow In table.Rows
            ' Column 1 is a 1-based running number and columns 3 to 7 hold amounts. Column 7 holds
            ' Confirmed when reversing and Declared otherwise, and column 8 is the checkbox, which
            ' starts unticked.
            Dim i = DataGridView1.Rows.Add(New Object() {"", DataGridView1.Rows.Count + 1, CDate(row("Sale_Date")).ToString("dd/MM/yyyy"),
                                                         row("Gross"), row("Discount"), row("Sales_Total"), row("Declared"), If(reversing, row("Confirmed"), row("Declared")), False, row("Money_Row_ID"), row("Reference"), row("Transfer_Date"), row("Bank_ID")})
            ' The source DataRow is kept on the row so SelectedMoneyItems builds items from the
            ' queried values, not the displayed cells.
            DataGridView1.Rows(i).Tag = row
            ' A row with no sales, or whose sales total differs from the declared amount, is
            ' flagged. Its ErrorText later forces a reason on save.
            If CLng(row("Sales_Count")) = 0 OrElse CDec(row("Sales_Total")) <> CDec(row("Declared")) Then
                DataGridView1.Rows(i).DefaultCellStyle.ForeColor = Color.Firebrick
                DataGridView1.Rows(i).ErrorText = "ยอดขายกับยอดส่งไม่ตรง หรือไม่พบใบขาย กรุณาตรวจหลักฐานเงินเข้าจริง"
            End If
            For Each c In {3, 4, 5, 6, 7} : DataGridView1.Columns(c).DefaultCellStyle.Format = "N2" : Next
        Next
        ' A fresh token is made on each load, so retries of a failed save reuse it until the next
        ' reload.
        request = Guid.NewGuid()
        Calcula()
    End Sub
    Private Sub SearchClick(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Try
            Get_datagridview()
        Catch ex As Exception
            M_cd.msg_error(ex.Message, "ผิดพลาด")
        End Try
    End Sub

    Private Sub Calcula()
        Dim total As Decimal
        For Each row As DataGridViewRow In DataGridView1.Rows
            ' Sums column 7 of ticked rows only; for example, ticked rows of 1,000 and 250.5 give
            ' 1,250.50.
            If Convert.ToBoolean(row.Cells(8).Value) Then total += CDec(row.Cells(7).Value)
        Next
        Txt_Total_Trf.Text = total.ToString("N2")
    End Sub

    Private Sub CheckEdited(sender As Object, e As EventArgs) Handles DataGridView1.CurrentCellDirtyStateChanged
        If TypeOf DataGridView1.CurrentCell Is DataGridViewCheckBoxCell Then
            ' Commits the checkbox at once, since its value otherwise updates only when the cell
            ' is left, so the total follows each click.
            DataGridView1.CommitEdit(DataGridViewDataErrorContexts.Commit) : Calcula()
        End If
    End Sub

    Private Sub RowDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDoubleClick
        ' Header clicks arrive with RowIndex -1 and are ignored, as are toggles during a post.
        If e.RowIndex < 0 OrElse saving Then Exit Sub
        Dim cell = DataGridView1.Rows(e.RowIndex).Cells(8)
        cell.Value = Not Convert.ToBoolean(cell.Value) : Calcula()
    End Sub

    Friend Function SelectedMoneyItems() As XElement
        ' Commits any pending edit so a checkbox that was just clicked is counted.
        DataGridView1.EndEdit()
        Dim items = New XElement("items")
        For Each row As DataGridViewRow In DataGridView1.Rows
            If Convert.ToBoolean(row.Cells(8).Value) Then items.Add(M_Money_Workflow.MoneyItem(DirectCast(row.Tag, DataRow), False))
        Next
        ' An empty selection throws, so no post is ever made with an empty items element.
        If Not items.Elements().Any() Then Throw New InvalidOperationException("เช็กเลือกรายการที่ต้องการดำเนินการ")
        Return items
    End Function
    Private Sub SaveClick(sender As Object, e As EventArgs) Handles Btn_2.Click
        If saving Then Exit Sub
        Try
            Dim items = SelectedMoneyItems()
            If reversing AndAlso TxtMoneyReason.Text.Trim.Length < 5 Then Throw New InvalidOperationException("ระบุเหตุผลคืนสถานะอย่างน้อย 5 ตัวอักษร")
            ' In either mode, ticked flagged rows need a trimmed reason of at least 5 characters;
            ' for example, "ok" is rejected.
            If DataGridView1.Rows.Cast(Of DataGridViewRow)().Any(Function(r) Convert.ToBoolean(r.Cells(8).Value) AndAlso r.ErrorText <> "") AndAlso
               TxtMoneyReason.Text.Trim.Length < 5 Then
                Throw New InvalidOperationException("รายการที่เลือกมียอดผิดปกติ ระบุเหตุผลและผลตรวจหลักฐานเงินเข้าก่อนยืนยัน")
            End If
            Calcula()
            ' Answering No exits inside the Try, so the Finally still runs.
            If M_cd.confirm(If(reversing, "ยืนยันคืนสถานะรับเงินที่เลือก? เก็บเหตุผลและประวัติไว้ทั้งหมด",
                "ตรวจเงินเข้าบัญชีจริงแล้ว ยืนยันรับเงิน " & Txt_Total_Trf.Text & " บาท?"), "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            ' Set only after validation and confirmation. It blocks reloads, toggles, closing and
            ' a second click until the Finally resets it.
            saving = True : Btn_2.Enabled = False : Btn_Search.Enabled = False
            M_Money_Workflow.MoneyPost(Lbl_Shop_id.Text, If(reversing, "UNCONFIRM", "CONFIRM"), items, request, "",
                                       Nothing, "", TxtMoneyReason.Text)
            M_cd.msg_ok(If(reversing, "คืนสถานะรับเงินสำเร็จ", "ยืนยันรับเงินสำเร็จ"), "สำเร็จ")
            Me.Close()
        Catch ex As Exception
            M_cd.msg_error("ดำเนินการไม่สำเร็จ: " & ex.Message, "ผิดพลาด")
        Finally
            saving = False : Btn_2.Enabled = True : Btn_Search.Enabled = True
        End Try
    End Sub

    Private Sub CloseClick(sender As Object, e As EventArgs) Handles Btn_1.Click
        If Not saving Then Me.Close()
    End Sub
End Class
