' Lists one user's account-book lines in a grid, filtered by book, entry type, date range and free
' text. The user can edit three text fields of a line, print it as one of three Telerik reports,
' or export the grid to an Excel workbook. On load, the user's flags decide which entry types are
' offered, and every filter control leads to Search_Data_Datagridview1, which rebuilds the grid
' and appends a summary row. Clicking a row copies its cells into form fields, and the edit and
' print paths read those fields, so a row must be clicked before either runs. Each query is placed
' in the shared Sql variable just before the query helper, which takes no argument, is called.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports Telerik.Reporting.Processing
Public Class frm_Detail_List
    ''' <summary>
    ''' Permission flags read from the user's account row on load and compared against "1" (Chk_1
    ''' and Chk_2 also against "0"). Chk_1 and Chk_2 decide which entry types are offered, and
    ''' Chk_10 and Chk_11 gate the edit and delete buttons in PopupMenu2_Popup.
    ''' </summary>
    Dim Chk_1 As String
    Dim Chk_2 As String

    Dim Chk_10 As String
    Dim Chk_11 As String

    ''' <summary>
    ''' Snapshot of the last clicked grid row, filled by the CellClick handler from fixed cell
    ''' indexes. Open_Edit_Bill and the print methods read these fields rather than the grid, so
    ''' they act on whichever row was clicked last.
    ''' </summary>
    Dim Number As String
    Dim Lineid As String
    Dim Rowsid As String
    Dim TypeM As String
    Dim Group_Detail As String
    Dim Detail As String
    Dim Remark As String
    ''' <summary>
    ''' Holds the numbered terms lines for the 80 mm slip; Print_Preview_Label80mm resets it and
    ''' then appends to it.
    ''' </summary>
    Dim Bil_Remark As String

    ''' <summary>
    ''' Prepares a value for use inside a single-quoted SQL literal: Nothing becomes an empty string
    ''' and each apostrophe is doubled, so O'Neil becomes O''Neil.
    ''' </summary>
    Private Function Sql_Text(ByVal Value As String) As String
        Return If(Value, "").Replace("'", "''")
    End Function

    Private Sub frm_Detail_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        ' Expects at least one account row for the logged-in name, since only the first row's
        ' flags are read and Rows(0) is used without a count check.
        Sql = "select * from tb_User_Account where Username='" & Sql_Text(Frm_main.Lbl_Username.Text) & "'"
        Dim DtMu As DataTable = cmd_excuteTeDataTable()
        Chk_1 = DtMu.Rows(0)("Chk_1").ToString
        Chk_2 = DtMu.Rows(0)("Chk_2").ToString
        Chk_10 = DtMu.Rows(0)("Chk_10").ToString
        Chk_11 = DtMu.Rows(0)("Chk_11").ToString
        SaveFileDialog1.Filter = "Excel Documents|*.xlsx"

        ' Here "receipt type" means the type priced from Money_RCV and "payment type" the one
        ' priced from Money_Pay. Flags 1/0 offer only the receipt type and 0/1 only the payment
        ' type, both with the combo locked. Flags 1/1 add both types plus the all option, select
        ' all and unlock the combo. Any other pair leaves the combo empty and disabled.
        Combo_Type.Enabled = False
        If Chk_1 = "1" And Chk_2 = "0" Then
            Combo_Type.Items.Add("รายรับ")
            Combo_Type.Text = "รายรับ"
        ElseIf Chk_1 = "0" And Chk_2 = "1" Then
            Combo_Type.Items.Add("รายจ่าย")
            Combo_Type.Text = "รายจ่าย"
        ElseIf Chk_1 = "1" And Chk_2 = "1" Then
            Combo_Type.Items.Add("รายรับ")
            Combo_Type.Items.Add("รายจ่าย")
            Combo_Type.Items.Add("ทั้งหมด")
            Combo_Type.Text = "ทั้งหมด"
            Combo_Type.Enabled = True
        End If

        ' The books this user is permitted fill the combo, and the all option is appended last;
        ' choosing it drops the book condition from the search.
        Sql = "SELECT DISTINCT Book_name FROM Tb_Permission_Book Where Username='" & Sql_Text(Frm_main.Lbl_Username.Text) & "' ORDER BY Book_name ASC"
        cmd_excuteComboBoxAndListBox(Combo_BookName)
        Combo_BookName.Items.Add("ทั้งหมด")

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
        End With
        ' The hint text also serves as the empty-search marker. The focus handlers and the search
        ' compare against this exact string, so all four copies must stay identical.
        Txt_search.Text = "กลุ่ม/รายการ/หมายเหตุ/รวมราคา"
        Txt_search.ForeColor = Color.Gray
    End Sub
    '............ Keypess...............
    Private Sub Combo_Type_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Combo_BookName.KeyPress, Combo_Type.KeyPress
        ' Swallows every key, so both combos change only by picking a list item and their Text
        ' always equals a value the search compares against.
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Every filter change reruns the full query and rebuilds the grid.
    ''' </summary>
    Private Sub Combo_Type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Type.SelectedIndexChanged
        Search_Data_Datagridview1()
    End Sub

    Private Sub Txt_search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_search.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Cursor.Current = Cursors.WaitCursor
            Search_Data_Datagridview1()
        End If
    End Sub

    Private Sub Btn_search_Click(sender As Object, e As EventArgs) Handles Btn_search.Click
        Cursor.Current = Cursors.WaitCursor
        Search_Data_Datagridview1()
    End Sub
    Private Sub Combo_BookName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_BookName.SelectedIndexChanged
        Cursor.Current = Cursors.WaitCursor
        Search_Data_Datagridview1()
    End Sub
    Private Sub Txt_search_GotFocus(sender As Object, e As EventArgs) Handles Txt_search.GotFocus
        ' Clears the hint only, so text the user typed stays when the box regains focus.
        If Txt_search.Text = "กลุ่ม/รายการ/หมายเหตุ/รวมราคา" Then
            Txt_search.Text = ""
            Txt_search.ForeColor = Color.Black
        End If
    End Sub
    Private Sub Txt_search_LostFocus(sender As Object, e As EventArgs) Handles Txt_search.LostFocus
        ' Restores the gray hint when the box is left blank or holds only whitespace.
        If String.IsNullOrWhiteSpace(Txt_search.Text) Then
            Txt_search.Text = "กลุ่ม/รายการ/หมายเหตุ/รวมราคา"
            Txt_search.ForeColor = Color.Gray
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from scratch. It composes the WHERE clause from user, dates, text, book
    ''' and type, adds one grid row per result coloured by type, then appends a gray summary row
    ''' holding the quantity and amount totals.
    ''' </summary>
    Friend Sub Search_Data_Datagridview1()
        ' The hint is cleared first so it is never searched as literal text; an empty box turns
        ' each pattern into a plain wildcard.
        If Txt_search.Text = "กลุ่ม/รายการ/หมายเหตุ/รวมราคา" Then
            Txt_search.Text = ""
            Txt_search.ForeColor = Color.Black
        End If
        Cursor.Current = Cursors.WaitCursor
        Dim Text_Search = real_escape_string(Txt_search.Text)
        Dim Sum_qty As Double
        Dim Sum_Total As Double
        Dim Namer_format As String
        With DataGridView1
            ' The amount test drops the sign and decimal point, then matches as a prefix. If
            ' Money_Total_Next is -1250.50 and renders as 1250.50, it becomes 125050, so typing
            ' 1250 matches but 1250.5 does not. Both date bounds pass through the same
            ' GetdateStart_EN helper.
            Dim Uid As String = "TBP_B.Username = '" & Sql_Text(Frm_main.Lbl_Username.Text) & "' AND TB.FT_Date BETWEEN '" & GetdateStart_EN(DateTimePicker1.Value) & "' AND '" & GetdateStart_EN(DateTimePicker2.Value) & "' 
                AND (TB.Detail LIKE '%" & Text_Search & "%' 
                OR TB.Group_Detail LIKE '%" & Text_Search & "%' 
                OR TB.Remark LIKE '%" & Text_Search & "%' 
                OR REPLACE(ABS(TB.Money_Total_Next), '.', '') LIKE '" & Text_Search & "%')"
            Dim Book As String
            ' The all option contributes an empty string, leaving only the user, date and text
            ' conditions.
            If Combo_BookName.Text = "ทั้งหมด" Then
                Book = ""
            Else
                Book = " AND TB.Book_ACC = '" & Sql_Text(Combo_BookName.Text) & "'"
            End If
            Dim Type As String
            If Combo_Type.Text = "ทั้งหมด" Then
                Type = ""
            Else
                ' No leading space is needed because the format string already puts a space
                ' between {1} and {2}.
                Type = "AND TB.Type_M = '" & Sql_Text(Combo_Type.Text) & "'"
            End If

            ' The join to Tb_Permission_Book, together with the Username condition, limits rows to
            ' books this user holds. The inner joins to customer and shop also drop lines without
            ' a matching record.
            Sql = String.Format("select Format(TB.FT_date,'dd MMMM yy','TH')as FT_dateTH,TB.LineID,TB.Number, TB.Book_Number,TB.Book_Acc,TB.Type_M,TB.Bill_NO,
                TB.Group_Detail,TB.Detail,TB.Qty,TB.Unit,TB.Remark,TB.Money_RCV,TB.Money_Pay,TB.Total_Money_RCV,TB.Total_Money_Pay,TB.Money_Total_Next
                from tb_Book_ACC TB 
                inner join Tb_Customer TC On TB.Cus_id=TC.Cus_ID 
                inner join tb_Shop TBS ON TB.shop_ID=TBS.shop_ID 
                inner join Tb_Permission_Book TBP_B ON TB.Book_Number=TBP_B.Book_Number
                WHERE {0} {1} {2}
                Order By TB.FT_Date,TB.Number ASC", Uid, Book, Type)

            Dim DtShow As DataTable = cmd_excuteTeDataTable()
            ' Rows are cleared and rebuilt on every search, so values typed into grid cells are
            ' discarded.
            .Rows.Clear()
            For Loop_i = 0 To DtShow.Rows.Count - 1
                .Rows.Add()
                .Rows(Loop_i).Height = 25
                ' Column layout the rest of the form relies on: 1 sequence, 3 type, 5 document
                ' number, 6 group, 7 detail, 8 quantity, 10 unit price, 11 line total, 12 remark,
                ' 13 LineID. CellClick and the summary row use these same indexes.
                .Rows(Loop_i).Cells(1).Value = Loop_i + 1
                .Rows(Loop_i).Cells(2).Value = DtShow.Rows(Loop_i)("FT_dateTH").ToString
                .Rows(Loop_i).Cells(3).Value = DtShow.Rows(Loop_i)("Type_M").ToString
                .Rows(Loop_i).Cells(4).Value = DtShow.Rows(Loop_i)("Book_Acc").ToString
                .Rows(Loop_i).Cells(5).Value = DtShow.Rows(Loop_i)("Number").ToString
                .Rows(Loop_i).Cells(6).Value = DtShow.Rows(Loop_i)("Group_Detail").ToString
                .Rows(Loop_i).Cells(7).Value = DtShow.Rows(Loop_i)("Detail").ToString

                ' Qty must be non-null here, since CDbl cannot convert DBNull.
                .Rows(Loop_i).Cells(8).Value = CDbl(DtShow.Rows(Loop_i)("Qty")).ToString("#,##0.00")
                .Rows(Loop_i).Cells(9).Value = DtShow.Rows(Loop_i)("Unit").ToString

                Dim Total As Double
                ' Unit price and line total come from the column that matches the type: receipt
                ' rows use Money_RCV and payment rows use Money_Pay. For example, Qty 3 at 150
                ' gives 450.00.
                If DtShow.Rows(Loop_i)("Type_M").ToString = "รายรับ" Then
                    .Rows(Loop_i).Cells(10).Value = CDbl(DtShow.Rows(Loop_i)("Money_RCV")).ToString("#,##0.00")
                    Total = CDbl(DtShow.Rows(Loop_i)("Qty")) * CDbl(DtShow.Rows(Loop_i)("Money_RCV"))
                ElseIf DtShow.Rows(Loop_i)("Type_M").ToString = "รายจ่าย" Then
                    .Rows(Loop_i).Cells(10).Value = CDbl(DtShow.Rows(Loop_i)("Money_Pay")).ToString("#,##0.00")
                    Total = CDbl(DtShow.Rows(Loop_i)("Qty")) * CDbl(DtShow.Rows(Loop_i)("Money_Pay"))
                End If

                .Rows(Loop_i).Cells(11).Value = Total.ToString("#,##0.00")

                .Rows(Loop_i).Cells(12).Value = DtShow.Rows(Loop_i)("Remark").ToString
                .Rows(Loop_i).Cells(13).Value = DtShow.Rows(Loop_i)("LineID").ToString

                ' Receipt rows turn green and every other row red, across columns 3 to 11.
                Dim Color_Font As Color = If(DtShow.Rows(Loop_i)("Type_M").ToString = "รายรับ", Color.Green, Color.Red)
                For c = 3 To 11
                    .Rows(Loop_i).Cells(c).Style.ForeColor = Color_Font
                Next
            Next
            ' Totals are taken before the summary row is appended, so that row's own values cannot
            ' enter the sums. At this point columns 8 and 11 hold formatted text with thousands
            ' separators.
            Sum_qty = Sum_Column_DataGridView(DataGridView1, 8)
            Sum_Total = Sum_Column_DataGridView(DataGridView1, 11)
            Namer_format = "###,###,##0.00"

            With DataGridView1
                ' Count is read before adding, so it serves as the index of the appended summary
                ' row. That row sets nothing in column 5, which keeps CellClick from opening the
                ' menu on it.
                Dim lastRow As Integer = .Rows.Count
                .Rows.Add(1)
                .Rows(lastRow).Height = 25
                .Rows(lastRow).Cells(7).Value = "ยอดรวม"
                .Rows(lastRow).Cells(8).Value = Format(Sum_qty, Namer_format)
                .Rows(lastRow).Cells(11).Value = Format(Sum_Total, Namer_format)

                .Rows(lastRow).Cells(7).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                .Rows(lastRow).Cells(8).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                .Rows(lastRow).Cells(11).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)

                ' The gray background spans every column, setting the summary row apart from data
                ' rows.
                For loopColum = 0 To .Columns.Count - 1
                    .Rows(lastRow).Cells(loopColum).Style.BackColor = Color.LightGray
                Next
            End With
        End With

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Copies the clicked row's cells into the snapshot fields. It then opens the context menu at
    ''' the cursor when the clicked column's header is the edit column and the row has a document
    ''' number. A header click gives RowIndex -1, and the exception that follows is caught and
    ''' ignored, like any other raised here.
    ''' </summary>
    Private Sub DataGridView2_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            Dim dgv As DataGridView = DataGridView1
            Cursor.Current = Cursors.WaitCursor
            Number = dgv.Rows(e.RowIndex).Cells(5).Value
            Rowsid = dgv.Rows(e.RowIndex).Cells(1).Value
            TypeM = dgv.Rows(e.RowIndex).Cells(3).Value
            Group_Detail = dgv.Rows(e.RowIndex).Cells(6).Value
            Detail = dgv.Rows(e.RowIndex).Cells(7).Value
            Remark = dgv.Rows(e.RowIndex).Cells(12).Value
            Lineid = dgv.Rows(e.RowIndex).Cells(13).Value

            If dgv.Columns(e.ColumnIndex).HeaderText = "แก้ใข" Then
                ' An unset cell yields Nothing, which equals "" in a VB string comparison, so the
                ' summary row never shows the menu.
                If Number = "" Then
                Else
                    Dim p As New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip1.Show(p)
                End If
            End If
            dgv = Nothing
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        Open_Edit_Bill()
    End Sub
    ''' <summary>
    ''' After a yes/no confirmation, writes the snapshot's Group_Detail, Detail and Remark to
    ''' tb_Book_ACC for the snapshot's LineID. It then reruns the search so the grid shows the
    ''' stored values.
    ''' </summary>
    Private Sub Open_Edit_Bill()
        If confirm("คุณต้องการอัพเดทรายการนี้ ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor
        ' connect() runs before the command is built. The switch setting picks the connection: Cn
        ' when it is empty, Cn2 otherwise.
        connect()
        Try
            Sql = "Update tb_Book_ACC Set Group_Detail=@Group_Detail, Detail=@Detail, Remark=@Remark Where LineID=@LineID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("LineID", Lineid)
            cmd.Parameters.AddWithValue("Group_Detail", Group_Detail)
            cmd.Parameters.AddWithValue("Detail", Detail)
            cmd.Parameters.AddWithValue("Remark", Remark)

            ' Zero affected rows means no line had that LineID; failure is reported and the grid
            ' is not refreshed.
            If cmd.ExecuteNonQuery = 0 Then
                msg_error("อัพเดทข้อมูล ไม่สำเร็จ !", "ผิดพลาด")
                Exit Sub
            End If
            Search_Data_Datagridview1()
            msg_ok("อัพเดทข้อมูล สำเร็จ", "สำเร็จ")
        Catch ex As Exception
            ' Any database error is shown with its message, and the grid is left as it was.
            msg_confirm("ผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    Private Sub btn_print_Click(sender As Object, e As EventArgs) Handles btn_print.Click
        PlaySoundEffect_Click()
        ' The voucher title always prints the voucher. The receipt title prints a receipt for
        ' receipt rows and the voucher otherwise. Label80mm prints the slip, and any other setting
        ' falls back to the voucher.
        If My.Settings.Bil_Title = "ใบสำคัญรับ-จ่าย" Then
            Print_Preview1()
        ElseIf My.Settings.Bil_Title = "ใบเสร็จรับเงิน" Then
            If TypeM = "รายรับ" Then
                Print_Preview2()
            Else
                Print_Preview1()
            End If
        ElseIf My.Settings.Bil_Title = "Label80mm" Then
            Print_Preview_Label80mm()
        Else
            Print_Preview1()
        End If
    End Sub
    ''' <summary>
    ''' Runs the detail query once to read Pay_BY, then hands the same query text to a Telerik
    ''' SqlDataSource, so the report fetches its own rows. Finally, it sums the document's amounts
    ''' for the amount-in-words field.
    ''' </summary>
    Private Sub Print_Preview1()
        Cursor.Current = Cursors.WaitCursor
        With frm_Repot_Print_Preview
            If TypeM = "รายรับ" Then
                ' The two branches differ only in the amount columns, and each aliases its total
                ' to Total_Money so the report binds a single name.
                Sql = String.Format("SELECT TB.Number,TB.Number_Print, TB.Username, TB.Approve,TB.Bill_NO,TB.Book_Acc,TB.Book_Number,TB.Remark_Bil, " &
                "Format( TB.Date_MOln,'dd MMMM yyyy','TH')as Date_MOlnTH,TB.Detail,TB.EM_Pay,TB.EM_RCV, " &
                "Format( TB.FT_Date,'dd MMMM yyyy','TH')as FT_DateTH, TB.Pay_BY ,TB.M_BankName,TB.M_BookNumber," &
                "TB.M_BookName,TB.Qty, TB.Unit,TB.Money_RCV,(TB.Total_Money_RCV)as Total_Money ,TB.Unit,TBC.Cus_Address," &
                "TBC.Cus_Address2,TBC.Cus_Name_Last,TBC.Cus_Phone,TBC.Cus_Tax_ID," &
                "TBS.Shop_Name,TBS.Shop_Address,TBS.Shop_Address2,TBS.Shop_Phone,TBS.Shop_Tax_ID,TBS.Shop_Pic " &
                "FROM TB_Book_ACC TB " &
                "Left Join Tb_Customer TBC ON TB.Cus_id=TBC.Cus_ID " &
                "Left join tb_Shop TBS ON TBS.Shop_ID=TB.Shop_ID " &
                "Where Number='" & Sql_Text(Number) & "'")
            ElseIf TypeM = "รายจ่าย" Then
                Sql = String.Format("SELECT TB.Number,TB.Number_Print, TB.Username, TB.Approve,TB.Bill_NO,TB.Book_Acc,TB.Book_Number,TB.Remark_Bil, " &
                "Format( TB.Date_MOln,'dd MMMM yyyy','TH')as Date_MOlnTH,TB.Detail,TB.EM_Pay,TB.EM_RCV, " &
                "Format( TB.FT_Date,'dd MMMM yyyy','TH')as FT_DateTH, TB.Pay_BY ,TB.M_BankName,TB.M_BookNumber," &
                "TB.M_BookName,TB.Qty, TB.Unit,TB.Money_Pay,(TB.Total_Money_Pay)as Total_Money ,TB.Unit,TBC.Cus_Address," &
                "TBC.Cus_Address2,TBC.Cus_Name_Last,TBC.Cus_Phone,TBC.Cus_Tax_ID," &
                "TBS.Shop_Name,TBS.Shop_Address,TBS.Shop_Address2,TBS.Shop_Phone,TBS.Shop_Tax_ID,TBS.Shop_Pic " &
                "FROM TB_Book_ACC TB " &
                "Left Join Tb_Customer TBC ON TB.Cus_id=TBC.Cus_ID " &
                "Left join tb_Shop TBS ON TBS.Shop_ID=TB.Shop_ID " &
                "Where Number='" & Sql_Text(Number) & "'")
            End If

            Dim Dt3 As DataTable = cmd_excuteTeDataTable()

            Dim Reason As New ReceiptVoucher
            Dim Datasource As New Telerik.Reporting.SqlDataSource

            ' SelectCommand captures the detail query here, before Sql is overwritten by the sum
            ' query below; swapping these steps would give the report the sum query.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                Datasource.ConnectionString = Cn_R
                Datasource.SelectCommand = Sql
            Else
                Datasource.ConnectionString = Cn_R2
                Datasource.SelectCommand = Sql
            End If

            ' Each of the three recognised Pay_BY values ticks exactly one of the three payment
            ' boxes; any other value leaves the report's defaults.
            If Dt3.Rows(0)("Pay_BY").ToString = "เงินสด" Then
                Reason.CheckBox1_Cash.Value = True
                Reason.CheckBox2_Oln.Value = False
                Reason.CheckBox3_CheckBank.Value = False
            ElseIf Dt3.Rows(0)("Pay_BY").ToString = "เงินโอน" Then
                Reason.CheckBox1_Cash.Value = False
                Reason.CheckBox2_Oln.Value = True
                Reason.CheckBox3_CheckBank.Value = False
            ElseIf Dt3.Rows(0)("Pay_BY").ToString = "เงินเครดิต" Then
                Reason.CheckBox1_Cash.Value = False
                Reason.CheckBox2_Oln.Value = False
                Reason.CheckBox3_CheckBank.Value = True
            End If

            If TypeM = "รายรับ" Then
                Reason.Txt_TitleTH.Value = "ใบสำคัญรับ"
                Reason.Txt_TitleEN.Value = "RECIEPT VOUCHER"
                Reason.Lbl_ReceivedFrom.Value = "รับจาก"
                ' The sum covers every line that shares this document number, not just the clicked
                ' line. For example, lines of 300 and 200 print 500 in words.
                Sql = String.Format("SELECT SUM(Total_Money_RCV)as Total_Money FROM TB_Book_ACC Where Number='" & Sql_Text(Number) & "'")
                Reason.Lbl_RCV_Pay_Monney.Value = "ผู้รับเงิน"
            ElseIf TypeM = "รายจ่าย" Then
                Reason.Txt_TitleTH.Value = "ใบสำคัญจ่าย"
                Reason.Txt_TitleEN.Value = "PAYMENT VOUCHER"
                Reason.Lbl_ReceivedFrom.Value = "จ่ายให้"
                Sql = String.Format("SELECT SUM(Total_Money_Pay)as Total_Money FROM TB_Book_ACC Where Number='" & Sql_Text(Number) & "'")
                Reason.Lbl_RCV_Pay_Monney.Value = "ผู้จ่ายเงิน"
            End If

            Dim Dt As DataTable = cmd_excuteTeDataTable()
            Dim moneyExt As New MoneyExt()
            ' The summed total is converted by MoneyExt.NumberToThaiWord and wrapped in spaced
            ' parentheses.
            Reason.Txt_Total_TH.Value = " ( " & moneyExt.NumberToThaiWord(Dt.Rows(0)("Total_Money")) & " )"


            Reason.DataSource = Datasource
            .ReportViewer_PrintPreview.ReportSource = Reason
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Receipt variant: it always uses the receipt columns and the Receipt report. It follows the
    ''' same order as the voucher (detail query, data source, then sum) with a sum of
    ''' Total_Money_RCV over the document.
    ''' </summary>
    Private Sub Print_Preview2()
        Cursor.Current = Cursors.WaitCursor
        With frm_Repot_Print_Preview
            Sql = String.Format("SELECT TB.Number,TB.Number_Print, TB.Username, TB.Approve,TB.Bill_NO,TB.Book_Acc,TB.Book_Number,TB.Remark_Bil, " &
                "Format( TB.Date_MOln,'dd MMMM yyyy','TH')as Date_MOlnTH,TB.Detail,TB.EM_Pay,TB.EM_RCV, " &
                "Format( TB.FT_Date,'dd MMMM yyyy','TH')as FT_DateTH, TB.Pay_BY ,TB.M_BankName,TB.M_BookNumber," &
                "TB.M_BookName,TB.Qty, TB.Unit,TB.Money_RCV,(TB.Total_Money_RCV)as Total_Money ,TB.Unit,TBC.Cus_Address," &
                "TBC.Cus_Address2,TBC.Cus_Name_Last,TBC.Cus_Phone,TBC.Cus_Tax_ID," &
                "TBS.Shop_Name,TBS.Shop_Address,TBS.Shop_Address2,TBS.Shop_Phone,TBS.Shop_Tax_ID,TBS.Shop_Pic " &
                "FROM TB_Book_ACC TB " &
                "Left Join Tb_Customer TBC ON TB.Cus_id=TBC.Cus_ID " &
                "Left join tb_Shop TBS ON TBS.Shop_ID=TB.Shop_ID " &
                "Where Number='" & Sql_Text(Number) & "'")
            Dim Dt3 As DataTable = cmd_excuteTeDataTable()

            Dim Reason As New Receipt
            Dim Datasource As New Telerik.Reporting.SqlDataSource

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                Datasource.ConnectionString = Cn_R
                Datasource.SelectCommand = Sql
            Else
                Datasource.ConnectionString = Cn_R2
                Datasource.SelectCommand = Sql
            End If

            Sql = String.Format("SELECT SUM(Total_Money_RCV)as Total_Money FROM TB_Book_ACC Where Number='" & Sql_Text(Number) & "'")
            Dim Dt As DataTable = cmd_excuteTeDataTable()
            Dim moneyExt As New MoneyExt()
            Reason.Txt_Total_TH.Value = " ( " & moneyExt.NumberToThaiWord(Dt.Rows(0)("Total_Money")) & " )"

            Reason.DataSource = Datasource
            .ReportViewer_PrintPreview.ReportSource = Reason
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Builds the 80 mm slip. When the first tb_Setting row has Pring_Bil_Remark "1", numbered
    ''' terms come from the English or Thai remark table, chosen by the customer's Cus_Print_TH_EN.
    ''' Otherwise the terms caption is hidden.
    ''' </summary>
    Private Sub Print_Preview_Label80mm()
        Cursor.Current = Cursors.WaitCursor
        ' Reset here because the terms text is built only by appending.
        Bil_Remark = ""
        With frm_Repot_Print_Preview
            If TypeM = "รายรับ" Then
                Sql = String.Format("SELECT TB.Number,TB.Number_Print, TB.Username, TB.Approve,TB.Bill_NO,TB.Book_Acc,TB.Book_Number,TB.Remark_Bil, " &
                "Format( TB.Date_MOln,'dd MMMM yyyy','TH')as Date_MOlnTH, Format( TB.Date_MOln,'dd MMMM yyyy','EN')as Date_MOlnEN,TB.Detail,TB.EM_Pay,TB.EM_RCV, " &
                "Format( TB.FT_Date,'dd MMMM yyyy','TH')as FT_DateTH, TB.Pay_BY ,TB.M_BankName,TB.M_BookNumber," &
                "TB.M_BookName,TB.Qty, TB.Unit,TB.Money_RCV,(TB.Total_Money_RCV)as Total_Money ,TB.Unit,TBC.Cus_Address," &
                "TBC.Cus_Address2,TBC.Cus_Name_Last,TBC.Cus_Phone,TBC.Cus_Tax_ID," &
                "TBS.Shop_Name,TBS.Shop_Address,TBS.Shop_Address2,TBS.Shop_Phone,TBS.Shop_Tax_ID,TBS.Shop_Pic,TBC.Cus_Print_TH_EN," &
                "TBS.Shop_NameEN,TBS.Shop_AddressEN,TBS.Shop_Address2EN " &
                "FROM TB_Book_ACC TB " &
                "Left Join Tb_Customer TBC ON TB.Cus_id=TBC.Cus_ID " &
                "Left join tb_Shop TBS ON TBS.Shop_ID=TB.Shop_ID " &
                "Where Number='" & Sql_Text(Number) & "'")
            Else
                ' Any TypeM other than the receipt type takes this query. It aliases Money_Pay as
                ' Money_RCV so the one slip layout binds the same column for both types.
                Sql = String.Format("SELECT TB.Number,TB.Number_Print, TB.Username, TB.Approve,TB.Bill_NO,TB.Book_Acc,TB.Book_Number,TB.Remark_Bil, " &
                "Format( TB.Date_MOln,'dd MMMM yyyy','TH')as Date_MOlnTH, Format( TB.Date_MOln,'dd MMMM yyyy','EN')as Date_MOlnEN,TB.Detail,TB.EM_Pay,TB.EM_RCV, " &
                "Format( TB.FT_Date,'dd MMMM yyyy','TH')as FT_DateTH, TB.Pay_BY ,TB.M_BankName,TB.M_BookNumber," &
                "TB.M_BookName,TB.Qty, TB.Unit,(TB.Money_Pay)as Money_RCV, (TB.Total_Money_Pay)as Total_Money ,TB.Unit,TBC.Cus_Address," &
                "TBC.Cus_Address2,TBC.Cus_Name_Last,TBC.Cus_Phone,TBC.Cus_Tax_ID," &
                "TBS.Shop_Name,TBS.Shop_Address,TBS.Shop_Address2,TBS.Shop_Phone,TBS.Shop_Tax_ID,TBS.Shop_Pic,TBC.Cus_Print_TH_EN," &
                "TBS.Shop_NameEN,TBS.Shop_AddressEN,TBS.Shop_Address2EN " &
                "FROM TB_Book_ACC TB " &
                "Left Join Tb_Customer TBC ON TB.Cus_id=TBC.Cus_ID " &
                "Left join tb_Shop TBS ON TBS.Shop_ID=TB.Shop_ID " &
                "Where Number='" & Sql_Text(Number) & "'")
            End If
            Dim DtBook As DataTable = cmd_excuteTeDataTable()

            Dim Lable80mm As New ReceiptLabel80mm
            Dim Datasource As New Telerik.Reporting.SqlDataSource
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                Datasource.ConnectionString = Cn_R
                Datasource.SelectCommand = Sql
            Else
                Datasource.ConnectionString = Cn_R2
                Datasource.SelectCommand = Sql
            End If

            If TypeM = "รายรับ" Then
                Lable80mm.Lbl_Title_Bil.Value = "ใบเสร็จรับเงิน"
                Lable80mm.Lbl_M_RCV.Value = "ผู้รับเงิน"

                Sql = "select * from tb_Setting"
                Dim Dt6 As DataTable = cmd_excuteTeDataTable()
                If Dt6.Rows(0)("Pring_Bil_Remark").ToString = "1" Then
                    ' An EN customer on a receipt also switches the shop name, address and
                    ' captions to English; the payment branch sets no English captions.
                    If DtBook.Rows(0)("Cus_Print_TH_EN").ToString = "EN" Then
                        Sql = String.Format("SELECT * FROM TB_Print_Bil_RemarkEN WHERE Type_Bil='รายรับ'")
                        Dim Dt7 As DataTable = cmd_excuteTeDataTable()
                        If Dt7.Rows.Count > 0 Then
                            For Loop_i = 0 To Dt7.Rows.Count - 1
                                ' Lines are numbered from 1, so two rows "A" and "B" yield "(1)
                                ' A", a newline, "(2) B", a newline.
                                Bil_Remark = Bil_Remark & "(" & Loop_i + 1 & ") " & Dt7.Rows(Loop_i)("Detail_Print").ToString & ControlChars.NewLine
                            Next
                        End If
                        Lable80mm.Txt_Shop_Name.Value = DtBook.Rows(0)("Shop_NameEN").ToString
                        Lable80mm.Txt_Shop_Add.Value = DtBook.Rows(0)("Shop_AddressEN").ToString + " " +
                            DtBook.Rows(0)("Shop_Address2EN").ToString + " " +
                            DtBook.Rows(0)("Shop_Phone").ToString + " " +
                            DtBook.Rows(0)("Shop_Tax_ID").ToString + ""
                        Lable80mm.Lbl_Title_Bil.Value = "RECEIPT"
                        Lable80mm.Lbl_Bil_number.Value = "INVOICE NUMBER"
                        Lable80mm.Lbl_Date.Value = "DATE"
                        Lable80mm.Txt_Date.Value = DtBook.Rows(0)("Date_MOlnEN").ToString
                        Lable80mm.Lbl_Qty.Value = "TOTAL :"
                        Lable80mm.Lbl_Total_Price.Value = "TOTAL PRICE:"
                        Lable80mm.Lbl_M_RCV.Value = "PAYEE :"
                        Lable80mm.Lbl_Remark_Bil.Value = "REMARK :"
                        Lable80mm.Lbl_Bil_condition.Value = "TERMS AND CONDITIONS"
                    Else
                        Sql = String.Format("SELECT * FROM TB_Print_Bil_Remark WHERE Type_Bil='รายรับ'")
                        Dim Dt7 As DataTable = cmd_excuteTeDataTable()
                        If Dt7.Rows.Count > 0 Then
                            For Loop_i = 0 To Dt7.Rows.Count - 1
                                Bil_Remark = Bil_Remark & "(" & Loop_i + 1 & ") " & Dt7.Rows(Loop_i)("Detail_Print").ToString & ControlChars.NewLine
                            Next
                        End If
                    End If
                    Lable80mm.Lbl_Bil_condition.Visible = True
                    Lable80mm.Txt_Bil_Remark.Value = Bil_Remark
                Else
                    Lable80mm.Lbl_Bil_condition.Visible = False
                End If
            Else
                Lable80mm.Lbl_Title_Bil.Value = "ใบสำคัญจ่าย"
                Lable80mm.Lbl_M_RCV.Value = "ผู้จ่ายเงิน"
                Sql = "select * from tb_Setting"
                Dim Dt6 As DataTable = cmd_excuteTeDataTable()
                If Dt6.Rows(0)("Pring_Bil_Remark").ToString = "1" Then
                    If DtBook.Rows(0)("Cus_Print_TH_EN").ToString = "EN" Then
                        Sql = String.Format("SELECT * FROM TB_Print_Bil_RemarkEN WHERE Type_Bil='รายจ่าย'")
                        Dim Dt7 As DataTable = cmd_excuteTeDataTable()
                        If Dt7.Rows.Count > 0 Then
                            For Loop_i = 0 To Dt7.Rows.Count - 1
                                Bil_Remark = Bil_Remark & "(" & Loop_i + 1 & ") " & Dt7.Rows(Loop_i)("Detail_Print").ToString & ControlChars.NewLine
                            Next
                        End If
                    Else
                        Sql = String.Format("SELECT * FROM TB_Print_Bil_Remark WHERE Type_Bil='รายจ่าย'")
                        Dim Dt7 As DataTable = cmd_excuteTeDataTable()
                        If Dt7.Rows.Count > 0 Then
                            For Loop_i = 0 To Dt7.Rows.Count - 1
                                Bil_Remark = Bil_Remark & "(" & Loop_i + 1 & ") " & Dt7.Rows(Loop_i)("Detail_Print").ToString & ControlChars.NewLine
                            Next
                        End If
                    End If
                    Lable80mm.Lbl_Bil_condition.Visible = True
                    Lable80mm.Txt_Bil_Remark.Value = Bil_Remark
                Else
                    Lable80mm.Lbl_Bil_condition.Visible = False
                End If
            End If
            ' An empty Remark_Bil hides both the remark caption and its text box.
            If DtBook.Rows(0)("Remark_Bil").ToString <> "" Then
                Lable80mm.Lbl_Remark_Bil.Visible = True
                Lable80mm.Txt_Remark_Bil.Value = DtBook.Rows(0)("Remark_Bil").ToString
            Else
                Lable80mm.Lbl_Remark_Bil.Visible = False
                Lable80mm.Txt_Remark_Bil.Visible = False
            End If

            Lable80mm.DataSource = Datasource
            .ReportViewer_PrintPreview.ReportSource = Lable80mm
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Enables the edit and delete buttons only when the matching flag is exactly "1".
    ''' </summary>
    Private Sub PopupMenu2_Popup(sender As Object, e As EventArgs)
        If Chk_10 = "1" Then
            Btn_Edit_Dgrv2.Enabled = True
        Else
            Btn_Edit_Dgrv2.Enabled = False
        End If

        If Chk_11 = "1" Then
            Btn_Delete_Dgrv2.Enabled = True
        Else
            Btn_Delete_Dgrv2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Converts a 1-based column number into at most two Excel letters. 28 gives remainder 2 and
    ''' quotient 1, so "AB". 52 gives remainder 0, which becomes 26 with the quotient lowered to 1,
    ''' so "AZ" rather than "B@".
    ''' </summary>
    Function ExcelColName(ByVal Col As Integer) As String
        Dim div As Short, remainder As Short

        If Col < 0 And Col > 256 Then
            MsgBox("Invalid Argument", MsgBoxStyle.Critical)
            Return Nothing
        End If

        If Col <= 26 Then
            ExcelColName = Chr(Col + 64)
        Else
            remainder = Col Mod 26
            div = Col \ 26
            If remainder = 0 Then
                remainder = 26
                div = div - 1
            End If
            ExcelColName = Chr(div + 64) & Chr(remainder + 64)
        End If
    End Function ' Excel Address Notation

    ''' <summary>
    ''' Copies the whole grid, summary row included, into one array and writes it to the first
    ''' worksheet in a single range assignment. It then saves the workbook under the path chosen in
    ''' the dialog.
    ''' </summary>
    Private Sub Btn_ExportExcel_Click(sender As Object, e As EventArgs) Handles Btn_ExportExcel.Click
        Dim StartRow As Integer
        If DataGridView1.Rows.Count = 0 Then
            msg_confirm("ยังไม่พบรายการ !", "แจ้งเตือน")
            Exit Sub
        End If
        SaveFileDialog1.Filter = "Excel Documents|*.xlsx"
        If SaveFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor
        Dim excelApp, excelBook, excelSheets, excelRange, arrHead As Object

        ' VB upper bounds are inclusive, so the first dimension holds Rows.Count + 1 rows: index 0
        ' for the uppercased headers and 1 to Rows.Count for the cell values.
        Dim GeneralArray(DataGridView1.Rows.Count, DataGridView1.Columns.Count - 1) As Object
        Dim strRange As String, ArrCollName As String

        excelApp = CreateObject("Excel.Application")
        Try
        excelBook = excelApp.workbooks.add

        For Col As Integer = 0 To DataGridView1.Columns.Count - 1
            GeneralArray(0, Col) = DataGridView1.Columns(Col).HeaderText.ToUpper
        Next

        For Col As Integer = 0 To DataGridView1.Columns.Count - 1
            For Row As Integer = 0 To DataGridView1.Rows.Count - 1
                GeneralArray(Row + 1, Col) = DataGridView1.Rows(Row).Cells(Col).Value
            Next
        Next

        ArrCollName = String.Empty
        ArrCollName = ExcelColName(DataGridView1.Columns.Count)

        ' StartRow begins at 0, so this selects Worksheets(1), the first sheet in Excel's 1-based
        ' collection.
        StartRow += 1
        excelSheets = excelBook.Worksheets(StartRow)
        ' With 14 columns and 5 grid rows, the range is A1:N6, matching the array's 6 by 14 shape.
        strRange = String.Format("A1:{0}{1}", ArrCollName, DataGridView1.Rows.Count + 1)

        excelRange = excelSheets.Range(strRange)
        excelRange.Value2 = GeneralArray
        excelSheets = Nothing
        excelBook.SaveAs(SaveFileDialog1.FileName) ' FileName
        Finally
            ' Even when a step above throws, the workbook closes without saving again and Excel
            ' quits.
            If excelBook IsNot Nothing Then excelBook.Close(False)
            excelBook = Nothing
            excelApp.Quit()
            excelApp = Nothing
        End Try

        ' Forces a collection after the COM references have been set to Nothing.
        GC.Collect()

        msg_ok("Export Excel สำเร็จ ", "สำเร็จ")
    End Sub
End Class
