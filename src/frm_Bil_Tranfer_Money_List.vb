' Lists daily sales-money totals per shop and date range in a grid and lets the user open send,
' confirm or unconfirm dialogs for one day. On load it reads the current account from
' M_Money_Workflow, fills the shop filter and sets the default dates. It then fills the grid
' through Get_datagridview, which each filter change, search click or finished dialog runs again.
' Each grid row keeps its source DataRow in Tag, so a click stores it in selectedDay. The context
' menu then enables its items from that row's counts and the account's permission columns.
Imports System.ComponentModel

Public Class frm_Bil_Tranfer_Money_List
    ''' <summary>
    ''' True while Load is setting up the controls, so that the SelectedIndexChanged and
    ''' CheckedChanged events fired by binding do not start a query before the account and dates are
    ''' ready.
    ''' </summary>
    Dim loading As Boolean
    Dim account As DataRow
    Dim selectedDay As DataRow

    Private Sub MoneyListLoaded(sender As Object, e As EventArgs) Handles MyBase.Load
        loading = True
        Try
            Me.Icon = My.Resources.Home_icon
            DataGridView1.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
            DataGridView1.RowTemplate.Height = 28
            account = M_Money_Workflow.MoneyAccount()
            ' When the @all value is 1, the OR makes the query return every shop; otherwise only
            ' the account's own shop comes back.
            Dim shops As DataTable = M_Serial_Claim.ClaimQuery("SELECT Shop_ID,Shop_Name FROM tb_Shop WHERE @all=1 OR Shop_ID=@shop ORDER BY Shop_Name", New Object() {"@all", M_Money_Workflow.MoneyAllShops(account), "@shop", account("Shop_ID")})
            If M_Money_Workflow.MoneyAllShops(account) Then
                Dim all As DataRow = shops.NewRow()
                ' The empty Shop_ID marks the all-shops entry added at the top; it is passed as
                ' the shop filter like any other value.
                all("Shop_ID") = ""
                all("Shop_Name") = "ทั้งหมด"
                shops.Rows.InsertAt(all, 0)
            End If
            Txt_Shop_Name.DisplayMember = "Shop_Name"
            Txt_Shop_Name.ValueMember = "Shop_ID"
            Txt_Shop_Name.DataSource = shops
            ' Even an all-shops account starts filtered to its own shop, and the combo is locked
            ' for other accounts, so they can only ever see their own shop.
            Txt_Shop_Name.SelectedValue = CStr(account("Shop_ID"))
            Txt_Shop_Name.Enabled = M_Money_Workflow.MoneyAllShops(account)
            ' The default range runs from the first day of the current month to today.
            DateTimePicker1.Value = New Date(Today.Year, Today.Month, 1)
            DateTimePicker2.Value = Today
            M_Money_Workflow.MoneyFormatGrid(DataGridView1)
            M_Money_Workflow.MoneyFormatGrid(MoneyHistoryGrid)
            MoneyHistoryGrid.ReadOnly = True
        Catch ex As Exception
            msg_error("เปิดรายการยอดเงินไม่สำเร็จ: " & ex.Message, "ผิดพลาด")
        Finally
            loading = False
            Cursor.Current = Cursors.Default
        End Try
        ' Runs after Finally has cleared loading, so the grid is filled exactly once after setup,
        ' even if setup failed.
        Get_datagridview()
    End Sub

    Friend Sub Get_datagridview()
        ' Skips queries while the form is still loading, and also when Load failed before an
        ' account was read.
        If loading OrElse account Is Nothing Then
            Return
        End If
        Try
            ' The rows are about to be rebuilt, so any earlier selection would point at a stale
            ' DataRow.
            selectedDay = Nothing
            Dim shopId As String = Convert.ToString(Txt_Shop_Name.SelectedValue)
            Dim rawRows As DataTable = M_Money_Workflow.MoneyRead(shopId, DateTimePicker1.Value, DateTimePicker2.Value, "LIST")
            DataGridView1.Rows.Clear()
            Dim summarySale As Decimal
            Dim summaryNeed As Decimal
            Dim summaryDone As Decimal
            For Each row As DataRow In rawRows.Rows
                ' The running number is taken before the add, so the first row gets 1. Sales_Total
                ' fills both column 7 and column 8; columns 5 to 7 are shown only when the price
                ' checkbox is ticked.
                Dim idx As Integer = DataGridView1.Rows.Add(
                    "จัดการ",
                    DataGridView1.Rows.Count + 1,
                    row("Shop_ID"),
                    row("Shop_Name"),
                    CDate(row("Sale_Date")).ToString("dd/MM/yyyy"),
                    row("Gross"),
                    row("Discount"),
                    row("Sales_Total"),
                    row("Sales_Total"),
                    row("Declared"),
                    row("Confirmed"),
                    row("State"),
                    row("Reference"),
                    If(row.IsNull("Transfer_Date"), "", CDate(row("Transfer_Date")).ToString("dd/MM/yyyy HH:mm")))
                ' PickRow and the menu read the day's counts and totals from this DataRow, not
                ' from the cell text.
                DataGridView1.Rows(idx).Tag = row
                Dim state As String = CStr(row("State"))
                ' Each known state string gets its own color, and any other state falls through to
                ' Firebrick.
                DataGridView1.Rows(idx).DefaultCellStyle.ForeColor = If(state = "รับโอนสำเร็จ", Color.ForestGreen, If(state = "รอการยืนยันรับโอน", Color.DarkOrange, If(state = "ไม่มียอดต้องโอน", Color.DimGray, Color.Firebrick)))
                summarySale += CDec(row("Sales_Total"))
                summaryNeed += CDec(row("Declared"))
                summaryDone += CDec(row("Confirmed"))
            Next
            ' The totals row sets only columns 0 to 10. Its label sits in column 7, which is
            ' hidden together with the price columns, and it has no Tag, so clicking it selects
            ' nothing.
            Dim sumRow As Integer = DataGridView1.Rows.Add("", "", "", "", "", "", "", "ยอดรวม", summarySale, summaryNeed, summaryDone)
            DataGridView1.Rows(sumRow).DefaultCellStyle.BackColor = Color.Gainsboro
            For Each columnIndex As Integer In {5, 6, 7, 8, 9, 10}
                If columnIndex <> 7 Then
                    DataGridView1.Columns(columnIndex).DefaultCellStyle.Format = "N2"
                End If
            Next
            DataGridView1.Columns(7).DefaultCellStyle.Format = "N2"
            For Each hiddenColumn As Integer In {5, 6, 7}
                DataGridView1.Columns(hiddenColumn).Visible = CheckEdit1_Show_Price_sale.Checked
            Next
            ' The history tab is only re-read when it is showing; otherwise HistorySelected loads
            ' it when the tab is opened.
            If MoneyTabs.SelectedTab Is MoneyHistoryPage Then LoadMoneyHistory()
        Catch ex As Exception
            msg_error("โหลดรายการยอดเงินไม่สำเร็จ: " & ex.Message, "ผิดพลาด")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Friend Sub LoadMoneyHistory()
        If loading OrElse account Is Nothing Then Return
        ' Binds the query result straight to the grid, so the columns and headers come from the
        ' DataTable. The two date formats apply only if columns with those exact names come back.
        MoneyHistoryGrid.DataSource = M_Money_Workflow.MoneyRead(Convert.ToString(Txt_Shop_Name.SelectedValue), DateTimePicker1.Value, DateTimePicker2.Value, "HISTORY")
        If MoneyHistoryGrid.Columns.Contains("วันที่ขาย") Then MoneyHistoryGrid.Columns("วันที่ขาย").DefaultCellStyle.Format = "dd/MM/yyyy"
        If MoneyHistoryGrid.Columns.Contains("วันเวลาทำรายการ") Then MoneyHistoryGrid.Columns("วันเวลาทำรายการ").DefaultCellStyle.Format = "dd/MM/yyyy HH:mm:ss"
    End Sub
    Private Sub HistorySelected(sender As Object, e As EventArgs) Handles MoneyTabs.SelectedIndexChanged
        If Not (MoneyTabs.SelectedTab Is MoneyHistoryPage) Then Return
        ' Errors are caught here because LoadMoneyHistory has no handler of its own.
        Try : LoadMoneyHistory()
        Catch ex As Exception : msg_error(ex.Message, "ผิดพลาด")
        End Try
    End Sub
    Private Sub SearchClick(sender As Object, e As EventArgs) Handles Btn_Search.Click, Txt_Shop_Name.SelectedIndexChanged, CheckEdit1_Show_Price_sale.CheckedChanged
        Get_datagridview()
    End Sub

    Private Sub PickRow(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        selectedDay = Nothing
        ' A header cell click gives RowIndex -1; selectedDay is already cleared, so the menu stays
        ' closed.
        If e.RowIndex < 0 Then Return
        selectedDay = TryCast(DataGridView1.Rows(e.RowIndex).Tag, DataRow)
        ' The menu opens only from the first, action column, and only for data rows.
        If selectedDay IsNot Nothing AndAlso e.ColumnIndex = 0 Then ContextMenuStrip1.Show(Cursor.Position)
    End Sub

    Private Sub MenuOpening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        If selectedDay Is Nothing Then
            e.Cancel = True
            Return
        End If
        Try
            ' The account is read again each time, so permission changes apply without reopening
            ' the form.
            account = M_Money_Workflow.MoneyAccount()
            Dim hasTransfer As Boolean = CInt(selectedDay("Transfer_Count")) > 0
            Dim hasConfirm As Boolean = CInt(selectedDay("Confirmed_Count")) > 0
            Btn_Ad_Transfer_Money.Text = If(hasTransfer, "1. ยกเลิกส่งยอดที่ยังไม่รับเงิน", "1. โอนยอดเงินประจำวัน")
            ' Sending needs CanSend. With no transfer yet, the day must have sales above zero.
            ' Once a transfer exists the item cancels instead and needs CanEdit plus an
            ' unconfirmed transfer: Transfer_Count 2 and Confirmed_Count 1 enables it, 2 and 2
            ' does not.
            Btn_Ad_Transfer_Money.Enabled = (CInt(account("CanSend")) = 1 AndAlso If(hasTransfer, CInt(account("CanEdit")) = 1 AndAlso CInt(selectedDay("Confirmed_Count")) < CInt(selectedDay("Transfer_Count")), CDec(selectedDay("Sales_Total")) > 0))
            Btn_Ad_Transfer_conf.Text = "2. ยืนยันรับเงินโอน"
            ' Only an account with Shop_ID "S01" and CanReceive can confirm, and only while
            ' confirmations are fewer than transfers.
            Btn_Ad_Transfer_conf.Enabled = (CStr(account("Shop_ID")) = "S01" AndAlso CInt(account("CanReceive")) = 1 AndAlso CInt(selectedDay("Confirmed_Count")) < CInt(selectedDay("Transfer_Count")))
            ' Reversing a confirmation also needs CanEdit, and the day must have at least one
            ' confirmed transfer.
            BtnMoneyUnconfirm.Enabled = If(CStr(account("Shop_ID")) = "S01" AndAlso CInt(account("CanReceive")) = 1 AndAlso CInt(account("CanEdit")) = 1, hasConfirm, False)
        Catch ex As Exception
            e.Cancel = True
            msg_error(ex.Message, "ผิดพลาด")
        End Try
    End Sub

    Private Sub OpenSend(sender As Object, e As EventArgs) Handles Btn_Ad_Transfer_Money.Click
        If selectedDay Is Nothing Then Return
        Try
            Using frm As New frm_Bil_Transfer_ad
                ' A day that already has a transfer opens the dialog in edit mode: the second date
                ' is the sale date instead of today.
                Dim editing As Boolean = CInt(selectedDay("Transfer_Count")) > 0
                frm.Text = If(editing, "แก้ไขการโอนยอดเงินประจำวัน", "โอนยอดเงินประจำวัน")
                frm.Lbl_Shop_id.Text = CStr(selectedDay("Shop_ID"))
                frm.Txt_Shop_name.Text = CStr(selectedDay("Shop_Name"))
                frm.DateTimePicker1.Value = CDate(selectedDay("Sale_Date"))
                frm.DateTimePicker2.Value = If(editing, CDate(selectedDay("Sale_Date")), Today)
                frm.ShowDialog(Me)
            End Using
            ' Reloads after the dialog closes, whatever the result, so the counts and states the
            ' menu uses are fresh; this also clears selectedDay.
            Get_datagridview()
        Catch ex As Exception
            msg_error("เปิดหน้าส่งยอดไม่สำเร็จ: " & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    Private Sub OpenConfirm(sender As Object, e As EventArgs) Handles Btn_Ad_Transfer_conf.Click
        OpenMoneyConfirmation(False)
    End Sub

    Private Sub OpenUnconfirm(sender As Object, e As EventArgs) Handles BtnMoneyUnconfirm.Click
        OpenMoneyConfirmation(True)
    End Sub

    ''' <summary>
    ''' reversing picks the dialog's second date (the sale date, or today when confirming) and its
    ''' button text.
    ''' </summary>
    Private Sub OpenMoneyConfirmation(reversing As Boolean)
        If selectedDay Is Nothing Then Return
        Try
            Using frm As New frm_Bil_Transfer_conf
                frm.Lbl_Shop_id.Text = CStr(selectedDay("Shop_ID"))
                frm.Txt_Shop_name.Text = CStr(selectedDay("Shop_Name"))
                frm.DateTimePicker1.Value = CDate(selectedDay("Sale_Date"))
                frm.DateTimePicker2.Value = If(reversing, CDate(selectedDay("Sale_Date")), Today)
                frm.Btn_2.Text = If(reversing, "แก้ไขยืนยันรับเงินโอน", "ยืนยันรับเงินโอน")
                frm.ShowDialog(Me)
            End Using
            Get_datagridview()
        Catch ex As Exception
            msg_error("เปิดหน้ารับเงินไม่สำเร็จ: " & ex.Message, "ผิดพลาด")
        End Try
    End Sub
End Class
