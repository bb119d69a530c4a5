''' <summary>
''' A report form lists service bills in a date range, showing cost, price, discount, VAT, profit
''' and profit percent for each bill, and ends the list with a bold totals row. Loading the form or
''' changing either date picker runs Searcth_Listview. That method fills the detail rows from one
''' query and fills the summary text boxes from a second totals query. It then appends a total row
''' copied from those text boxes and applies column widths and colours. Both queries take their
''' WHERE text from BuildReportFilter, so they use the same date, shop and status arguments.
''' </summary>
Public Class Balanch_Cost_Price_Bill

    ''' <summary>
    ''' Stays True until Load has set both pickers, so the ValueChanged events raised by those
    ''' assignments do not each run the query; Searcth_Listview and the checkbox handler return
    ''' early while it is set.
    ''' </summary>
    Private isLoadingReportFilters As Boolean = True

    ''' <summary>
    ''' Created on first use in FormatTotalRow and reused on every later refresh, so each search
    ''' does not allocate a new Font; the form owns it and releases it in the Disposed handler.
    ''' </summary>
    Private totalRowFont As Font

    Private Sub Balanch_Cost_Price_Bill_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        If totalRowFont IsNot Nothing Then
            totalRowFont.Dispose()
            totalRowFont = Nothing
        End If
    End Sub

    Private Sub Balanch_Cost_Price_Bill_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The default range runs from the first day of the month one year back to the last day of
        ' the current month, giving about thirteen months of bills.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today.AddYears(-1))
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)

        ' The flag is cleared only after both dates are set, and then a single explicit search
        ' loads the initial report.
        isLoadingReportFilters = False
        Searcth_Listview()


    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        Searcth_Listview()
    End Sub

    Private Sub DateTimePicker2_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2.ValueChanged
        Searcth_Listview()
    End Sub

    Private Sub Txt_Status_Bil_SelectedIndexChanged(sender As Object, e As EventArgs)
        Searcth_Listview()
    End Sub

    Private Sub Chk_Ex_Colum_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Ex_Colum.CheckedChanged
        ' Toggling the extra columns only changes widths, so no new query is needed.
        If isLoadingReportFilters Then Return
        UpdateExtraColumnVisibility()
    End Sub

    Friend Sub Searcth_Listview()
        If isLoadingReportFilters Then Return

        Cursor.Current = Cursors.WaitCursor

        Try
            ' The Thai-formatted dates come before TBS.*, which also contains Date_Bil and
            ' Date_Rcv. When a DataTable gets duplicate names, the later column is renamed, so the
            ' loop reads the formatted text. The filter text is joined directly before ORDER BY,
            ' so it must end with its own separator.
            M_cd.Sql = "SELECT FORMAT(TBS.Date_Bil, 'dd MMMM yyyy', 'TH') AS Date_Bil," & vbCrLf &
                    "       FORMAT(TBS.Date_Rcv, 'dd MMMM yyyy', 'TH') AS Date_Rcv," & vbCrLf &
                    "       TBS.*, TBC.Cus_Name_Last" & vbCrLf &
                    "FROM tb_Myservice TBS" & vbCrLf &
                    "INNER JOIN tb_Customer TBC ON TBS.Cus_ID = TBC.Cus_ID" & vbCrLf &
                    BuildReportFilter("TBS") &
                    "ORDER BY TBS.Date_Rcv, TBS.Bil_ID ASC"

            Dim DtSet As DataTable = M_cd.cmd_excuteTeDataTable()

            ListView1.Items.Clear()

            For i As Integer = 0 To DtSet.Rows.Count - 1
                ' Each array is sized to the column count and filled by each header's Index, so
                ' values land in the designer's column order whatever the assignment order.
                Dim dataitem(ListView1.Columns.Count - 1) As String

                ' Numbering starts at 1 and comes from the items already added.
                dataitem(ColumnHeader0.Index) = CStr(ListView1.Items.Count + 1)
                dataitem(ColumnHeader1.Index) = DtSet.Rows(i)("Status_Bil").ToString
                dataitem(ColumnHeader2.Index) = DtSet.Rows(i)("Date_Bil").ToString
                dataitem(ColumnHeaderReceipt.Index) = DtSet.Rows(i)("Date_Rcv").ToString
                dataitem(ColumnHeader3.Index) = DtSet.Rows(i)("Bil_ID").ToString
                dataitem(ColumnHeader4.Index) = DtSet.Rows(i)("Cus_Name_Last").ToString
                dataitem(ColumnHeader5.Index) = DtSet.Rows(i)("Prd_Bran").ToString & "  " & DtSet.Rows(i)("Prd_Name").ToString
                dataitem(ColumnHeader6.Index) = DtSet.Rows(i)("Prd_Color").ToString
                dataitem(ColumnHeader7.Index) = DtSet.Rows(i)("Prd_ID").ToString
                dataitem(ColumnHeader8.Index) = DtSet.Rows(i)("Prd_IMEI").ToString
                dataitem(ColumnHeader9.Index) = DtSet.Rows(i)("Reaction").ToString
                dataitem(ColumnHeader10.Index) = DtSet.Rows(i)("Bil_Remark").ToString

                ' CDbl throws on a DBNull amount; the Catch then shows the message and leaves the
                ' list holding only the rows added so far, with no total row.
                dataitem(ColumnHeader11.Index) = CDbl(DtSet.Rows(i)("Total_Cost")).ToString("#,##0.00")
                dataitem(ColumnHeader12.Index) = CDbl(DtSet.Rows(i)("Total_Price")).ToString("#,##0.00")
                dataitem(ColumnHeader13.Index) = CDbl(DtSet.Rows(i)("Total_Discount")).ToString("#,##0.00")
                dataitem(ColumnHeader14.Index) = CDbl(DtSet.Rows(i)("Total_Price_Next")).ToString("#,##0.00")
                dataitem(ColumnHeader15.Index) = CDbl(DtSet.Rows(i)("Total_Vat")).ToString("#,##0.00")
                dataitem(ColumnHeader16.Index) = CDbl(DtSet.Rows(i)("Total_Price_Vat_Next")).ToString("#,##0.00")
                ' Profit is the discounted price minus cost; for example, a Total_Price_Next of
                ' 1,500 and a Total_Cost of 1,000 give 500.00.
                Dim Balanch As Double = CDbl(DtSet.Rows(i)("Total_Price_Next")) - CDbl(DtSet.Rows(i)("Total_Cost"))
                dataitem(ColumnHeader17.Index) = Balanch.ToString("#,##0.00")

                Dim Balanch_P As Double = ServiceReportQuery.ProfitPercent(Balanch, CDbl(DtSet.Rows(i)("Total_Price_Next")))

                dataitem(ColumnHeader18.Index) = Balanch_P.ToString("#,##0.00")

                Dim ls As New ListViewItem(dataitem)
                ListView1.Items.Add(ls)

            Next

            ' The order matters: the totals text boxes must be filled before AddTotalRowToListView
            ' copies them, and FormatTotalRow only styles the last item, so the total row must be
            ' added before formatting.
            Search_Total_Price_Balanch()
            AddTotalRowToListView()
            UpdateExtraColumnVisibility()
            FormatDetailRows()
            FormatTotalRow()

        Catch ex As Exception
            M_cd.msg_confirm(ex.Message, "แจ้งเตือน")
        Finally
            ' Runs on success and on failure, so the wait cursor never stays on.
            Cursor.Current = Cursors.Default
        End Try


    End Sub

    Private Sub Search_Total_Price_Balanch()
        Try
            ' Reset first so a failed totals query never leaves the previous range's figures.
            ' Errors are reported, and fields after the failing one stay 0.00.
            Txt_Total_Cost.Text = "0.00"
            Txt_Total_Price.Text = "0.00"
            Txt_Total_Discount.Text = "0.00"
            Txt_Total_Price_next.Text = "0.00"
            Txt_Total_Vat.Text = "0.00"
            Txt_Total_Price_Next_vat.Text = "0.00"
            Txt_Total_Balanch.Text = "0.00"
            Txt_Total_Balanch_Persen.Text = "0.00"

            ' The totals come from a separate query with the same filter arguments but an empty
            ' table alias instead of "TBS".
            M_cd.Sql = ServiceReportQuery.BuildTotals(BuildReportFilter(""))
            Dim dtTotal As DataTable = M_cd.cmd_excuteTeDataTable()
            Txt_Total_Cost.Text = CDbl(dtTotal.Rows(0)("Total_Cost")).ToString("#,##0.00")
            Txt_Total_Price.Text = CDbl(dtTotal.Rows(0)("Total_Price")).ToString("#,##0.00")
            Txt_Total_Discount.Text = CDbl(dtTotal.Rows(0)("Total_Discount")).ToString("#,##0.00")
            Txt_Total_Price_next.Text = CDbl(dtTotal.Rows(0)("Total_Price_Next")).ToString("#,##0.00")
            Txt_Total_Vat.Text = CDbl(dtTotal.Rows(0)("Total_Vat")).ToString("#,##0.00")
            Txt_Total_Price_Next_vat.Text = CDbl(dtTotal.Rows(0)("Total_Price_Vat_Next")).ToString("#,##0.00")
            Txt_Total_Balanch.Text = CDbl(dtTotal.Rows(0)("Balanch")).ToString("#,##0.00")
            ' Only this field gets a " %" suffix, which the total row inherits, while detail rows
            ' show the bare percentage.
            Txt_Total_Balanch_Persen.Text = CDbl(dtTotal.Rows(0)("Balanch_Persen")).ToString("#,##0.00") & " %"
        Catch ex As Exception
            M_cd.msg_confirm(ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    Private Sub AddTotalRowToListView()
        ' Every column gets an entry so the subitem count matches the header count, which lets the
        ' formatters index any column.
        Dim totalItem(ListView1.Columns.Count - 1) As String

        totalItem(ColumnHeader0.Index) = ""
        totalItem(ColumnHeader1.Index) = "ยอดรวม"
        totalItem(ColumnHeader2.Index) = ""
        totalItem(ColumnHeaderReceipt.Index) = ""
        totalItem(ColumnHeader3.Index) = ""
        totalItem(ColumnHeader4.Index) = ""
        totalItem(ColumnHeader5.Index) = ""
        totalItem(ColumnHeader6.Index) = ""
        totalItem(ColumnHeader7.Index) = ""
        totalItem(ColumnHeader8.Index) = ""
        totalItem(ColumnHeader9.Index) = ""
        totalItem(ColumnHeader10.Index) = ""
        totalItem(ColumnHeader11.Index) = Txt_Total_Cost.Text
        totalItem(ColumnHeader12.Index) = Txt_Total_Price.Text
        totalItem(ColumnHeader13.Index) = Txt_Total_Discount.Text
        totalItem(ColumnHeader14.Index) = Txt_Total_Price_next.Text
        totalItem(ColumnHeader15.Index) = Txt_Total_Vat.Text
        totalItem(ColumnHeader16.Index) = Txt_Total_Price_Next_vat.Text
        totalItem(ColumnHeader17.Index) = Txt_Total_Balanch.Text
        totalItem(ColumnHeader18.Index) = Txt_Total_Balanch_Persen.Text

        Dim totalListItem As New ListViewItem(totalItem)
        ' This Tag is the only thing FormatDetailRows and FormatTotalRow use to recognise the
        ' totals row.
        totalListItem.Tag = "TOTAL"
        ListView1.Items.Add(totalListItem)
    End Sub

    Private Sub UpdateExtraColumnVisibility()
        ' A width of 0 hides a column without removing it, so the subitem indexes used elsewhere
        ' stay valid.
        ColumnHeader6.Width = If(Chk_Ex_Colum.Checked, 80, 0)
        ColumnHeader7.Width = If(Chk_Ex_Colum.Checked, 120, 0)
        ColumnHeader8.Width = If(Chk_Ex_Colum.Checked, 120, 0)
        ColumnHeader10.Width = If(Chk_Ex_Colum.Checked, 120, 0)
    End Sub

    Private Sub FormatDetailRows()
        Dim rowIndex As Integer = 0
        For Each item As ListViewItem In ListView1.Items
            ' Convert.ToString turns the Nothing Tag of detail rows into an empty string, so no
            ' null check is needed here.
            If Convert.ToString(item.Tag) = "TOTAL" Then
                Continue For
            End If

            ' Without this, the item's own colours override the per-subitem colours set below.
            item.UseItemStyleForSubItems = False
            ' The counter advances only on detail rows, so stripes alternate white and light
            ' yellow from the first bill.
            Dim bg As Color = If(rowIndex Mod 2 = 0, Color.White, Color.LightYellow)

            For Each subItem As ListViewItem.ListViewSubItem In item.SubItems
                subItem.BackColor = bg
                subItem.ForeColor = Color.Black
            Next

            ApplyAmountColors(item)
            rowIndex += 1
        Next
    End Sub

    Private Sub ApplyAmountColors(item As ListViewItem)
        ' These colours overwrite the black set just before, so this must run after the
        ' per-subitem reset in both formatters.
        item.SubItems(ColumnHeader11.Index).ForeColor = Color.Red
        item.SubItems(ColumnHeader13.Index).ForeColor = Color.Red
        item.SubItems(ColumnHeader14.Index).ForeColor = Color.DarkBlue
        item.SubItems(ColumnHeader15.Index).ForeColor = Color.Red
        item.SubItems(ColumnHeader17.Index).ForeColor = Color.Green
        item.SubItems(ColumnHeader18.Index).ForeColor = Color.Green
    End Sub

    Private Sub FormatTotalRow()
        If ListView1.Items.Count = 0 Then Return

        Dim totalItem As ListViewItem = ListView1.Items(ListView1.Items.Count - 1)
        ' Returns without styling when the last item is not the tagged total row.
        If totalItem.Tag Is Nothing OrElse totalItem.Tag.ToString() <> "TOTAL" Then Return

        totalItem.UseItemStyleForSubItems = False
        If totalRowFont Is Nothing Then totalRowFont = New Font(ListView1.Font, FontStyle.Bold)
        totalItem.Font = totalRowFont
        For Each subItem As ListViewItem.ListViewSubItem In totalItem.SubItems
            subItem.BackColor = Color.Gainsboro
            subItem.ForeColor = Color.Black
        Next

        totalItem.SubItems(ColumnHeader1.Index).BackColor = Color.LightSteelBlue
        totalItem.SubItems(ColumnHeader1.Index).ForeColor = Color.Navy
        ApplyAmountColors(totalItem)
    End Sub

    Private Function BuildReportFilter(Optional tableAlias As String = "") As String
        ' Both queries share this call: the picker dates, the shop ID shown on the main form's
        ' status label, a True flag and a fixed status text.
        Return ServiceReportQuery.BuildWhere(DateTimePicker1.Value, DateTimePicker2.Value, Frm_main.StatusLbl_Shop_ID.Text, True, "รับสินค้ากลับแล้ว", tableAlias)
    End Function


End Class
