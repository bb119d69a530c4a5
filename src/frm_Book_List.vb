' Lists account books per shop with their receipt, payment and balance totals, draws a chart from
' those rows, and opens other forms to add, edit or transfer between books, or deletes a book. On
' load it reads two permission flags for the logged-in user, fills the shop filter and builds the
' grid. The flags must be read first because Search_Data uses them to decide whether the edit and
' delete button columns exist. Search_Data fills DataGridView1 and appends a totals row, and
' Chart1_Shows reads its points back from that grid, so the chart must be redrawn after the grid.
' Grid clicks are routed by column header text, and a successful delete reruns both methods.
Imports System.IO
Public Class frm_Book_List
    ''' <summary>
    ''' Holds the Chk_10 value from the user's account row; when it is "1", Search_Data adds the
    ''' edit button column.
    ''' </summary>
    Private Chk_10 As String
    ''' <summary>
    ''' Holds the Chk_11 value from the user's account row; when it is "1", Search_Data adds the
    ''' delete button column.
    ''' </summary>
    Private Chk_11 As String

    Private Sub frm_Book_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Single quotes in the username are doubled before the name is placed inside the quoted
        ' SQL literal.
        M_cd.Sql = "select * from tb_User_Account where Username='" & Replace(Frm_main.Lbl_Username.Text, "'", "''") & "'"
        Dim dt As DataTable = CType(M_cd.cmd_excuteTeDataTable(), DataTable)
        ' Reads Rows(0) directly, so a matching account row must exist or this line throws.
        Chk_10 = dt.Rows(0).Item("Chk_10").ToString
        Chk_11 = dt.Rows(0).Item("Chk_11").ToString

        M_cd.Sql = "SELECT DISTINCT Shop_Name FROM tb_Shop ORDER BY Shop_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_Shop_Select)
        ' The added entry ทั้งหมด is the value Search_Data checks to leave out the shop filter.
        Combo_Shop_Select.Items.Add("ทั้งหมด")
        Combo_Shop_Select.Text = "ทั้งหมด"
        ' Runs only after Chk_10 and Chk_11 are set, because the button columns depend on them.
        Search_Data()

    End Sub

    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        Combo_Shop_Select.Text = "ทั้งหมด"
        Search_Data()
        ' The chart is redrawn after the grid because Chart1_Shows takes its points from the grid
        ' rows.
        Chart1_Shows()
    End Sub
    Private Sub Combo_Shop_Select_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Shop_Select.SelectedIndexChanged
        Search_Data()
        Chart1_Shows()
    End Sub
    Private Sub Combo_Graf_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Graf.SelectedIndexChanged
        ' Switching between line and bar types redraws the chart with the new series type.
        If Not IsNothing(Combo_Graf.Text) Then Chart1_Shows()
    End Sub
    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        Chart1_Shows()
    End Sub
    Private Sub CheckEdit2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit2.CheckedChanged
        Chart1_Shows()
    End Sub
    Private Sub CheckEdit3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit3.CheckedChanged
        Chart1_Shows()
    End Sub
    Friend Sub Search_Data()
        Cursor.Current = Cursors.WaitCursor
        ' With ทั้งหमด selected every shop is listed; otherwise the query adds a match on the
        ' chosen shop name.
        If Combo_Shop_Select.Text = "ทั้งหมด" Then
            ' Rows whose Book_Number is 'NEW' are excluded. Total_Balanch is receipts minus
            ' payments for each book and shop group, so 1,200 received and 450 paid gives 750.
            M_cd.Sql = String.Format("select Book_Number,Book_Acc,SUM(Total_Money_RCV)as TotalRCV_M,SUM(Total_Money_Pay)as TotalPay_M, (SUM(Total_Money_RCV)-SUM(Total_Money_Pay))as Total_Balanch, TBS.Shop_ID, TBS.Shop_Name from tb_Book_ACC TBB inner join tb_Shop TBS ON TBB.shop_ID=TBS.Shop_ID Where TBB.Book_Number<>'NEW' Group By Book_Number,Book_Acc,TBS.Shop_ID, TBS.Shop_Name Order By TBS.Shop_Name,TBB.Book_Acc ASC")
        Else
            M_cd.Sql = String.Format("select Book_Number,Book_Acc,SUM(Total_Money_RCV)as TotalRCV_M,SUM(Total_Money_Pay)as TotalPay_M, (SUM(Total_Money_RCV)-SUM(Total_Money_Pay))as Total_Balanch, TBS.Shop_ID, TBS.Shop_Name from tb_Book_ACC TBB inner join tb_Shop TBS ON TBB.shop_ID=TBS.Shop_ID Where TBB.Book_Number<>'NEW' AND TBS.Shop_Name='" & Replace(Combo_Shop_Select.Text, "'", "''") & "' Group By Book_Number,Book_Acc,TBS.Shop_ID, TBS.Shop_Name Order By TBS.Shop_Name,TBB.Book_Acc ASC")
        End If
        Dim dt As DataTable = CType(M_cd.cmd_excuteTeDataTable(), DataTable)

        With DataGridView1
            ' Setting ColumnCount to 8 drops any button columns that an earlier call appended past
            ' index 7. The buttons are then added again below, so repeated calls do not pile up
            ' duplicate columns.
            .ColumnCount = 8
            .Font = New Font("Tahoma", 11, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            ' This button column always lands at index 8. The edit and delete columns follow it
            ' only when their flags allow, so their indexes shift; CellClick therefore matches
            ' columns by header text instead of index.
            Dim btnselect As New DataGridViewButtonColumn()
            btnselect.HeaderText = "โอนยอดเงิน"
            btnselect.Text = "โอนยอด"
            btnselect.UseColumnTextForButtonValue = True
            btnselect.FlatStyle = FlatStyle.Flat
            btnselect.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            btnselect.DefaultCellStyle.ForeColor = Color.Blue
            .Columns.Add(btnselect)

            ' When present, the edit column is at index 9.
            If Chk_10 = "1" Then
                Dim btnedit As New DataGridViewButtonColumn()
                btnedit.HeaderText = "แก้ใขรายการ"
                btnedit.Text = "แก้ใข"
                btnedit.UseColumnTextForButtonValue = True
                btnedit.FlatStyle = FlatStyle.Flat
                btnedit.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                btnedit.DefaultCellStyle.ForeColor = Color.Blue
                btnedit.Width = 60
                .Columns.Add(btnedit)
            End If

            ' The delete column sits at index 10 after the edit column, or at index 9 when the
            ' edit column is absent.
            If Chk_11 = "1" Then
                Dim btndelete As New DataGridViewButtonColumn()
                btndelete.HeaderText = "ลบรายการ"
                btndelete.Text = "ลบออก"
                btndelete.UseColumnTextForButtonValue = True
                btndelete.FlatStyle = FlatStyle.Flat
                btndelete.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                btndelete.DefaultCellStyle.ForeColor = Color.Red
                btndelete.Width = 60
                .Columns.Add(btndelete)
            End If

            .Columns(1).ReadOnly = True
            .Columns(2).ReadOnly = True
            .Columns(3).ReadOnly = True
            .Columns(4).ReadOnly = True
            .Columns(5).ReadOnly = True
            .Columns(6).ReadOnly = True
            .Columns(7).ReadOnly = True
            .Columns(5).DefaultCellStyle.ForeColor = Color.Green
            .Columns(6).DefaultCellStyle.ForeColor = Color.Red
            .Columns(7).DefaultCellStyle.ForeColor = Color.Blue

            ' Old rows are cleared so each call fully rebuilds the grid, including its totals row.
            .Rows.Clear()
            For I As Integer = 0 To dt.Rows.Count - 1
                .Rows.Add()
                .Rows(I).Height = 25
                ' Column 0 holds a running row number starting at 1.
                .Rows(I).Cells(0).Value = I + 1
                .Rows(I).Cells(1).Value = dt.Rows(I).Item("Shop_ID").ToString
                .Rows(I).Cells(2).Value = dt.Rows(I).Item("Shop_Name").ToString
                .Rows(I).Cells(3).Value = dt.Rows(I).Item("Book_Number").ToString
                .Rows(I).Cells(4).Value = dt.Rows(I).Item("Book_Acc").ToString
                ' Amounts are stored as formatted text, so 1234.5 becomes "1,234.50". Later code
                ' converts these strings back to numbers.
                .Rows(I).Cells(5).Value = CDbl(dt.Rows(I).Item("TotalRCV_M")).ToString("#,##0.00")
                .Rows(I).Cells(6).Value = CDbl(dt.Rows(I).Item("TotalPay_M")).ToString("#,##0.00")
                .Rows(I).Cells(7).Value = CDbl(dt.Rows(I).Item("Total_Balanch")).ToString("#,##0.00")

            Next
        End With

        ' The totals are summed from the formatted grid cells of the current rows, not from the
        ' DataTable. Receipts of "1,000.00" and "500.50" give 1500.5.
        Dim Rcv_Money = CDbl(M_listview.Sum_Column_DataGridView(DataGridView1, 5))
        Dim Pay_Money = CDbl(M_listview.Sum_Column_DataGridView(DataGridView1, 6))
        Dim B_Balance = CDbl(M_listview.Sum_Column_DataGridView(DataGridView1, 7))
        ' With this format 1234567.8 shows as "1,234,567.80".
        Dim fomat As String = "###,###,##0.00"

        '--- เพิ่มแถวใหม่
        With DataGridView1
            ' Rows.Count taken before the Add is the index of the row about to be added.
            Dim I As Integer = .Rows.Count
            .Rows.Add(1)
            .Rows(I).Height = 25
            ' Only columns 4 to 7 are filled, so the totals row has no shop ID in column 1.
            ' Chart1_Shows and the transfer click rely on that empty cell to skip the row.
            .Rows(I).Cells(4).Value = "ยอดรวม"
            .Rows(I).Cells(5).Value = Format(Rcv_Money, fomat)
            .Rows(I).Cells(6).Value = Format(Pay_Money, fomat)
            .Rows(I).Cells(7).Value = Format(B_Balance, fomat)

            .Rows(I).Cells(5).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
            .Rows(I).Cells(6).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
            .Rows(I).Cells(7).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)

            .Rows(I).Cells(5).Style.ForeColor = Color.Green
            .Rows(I).Cells(6).Style.ForeColor = Color.Red
            .Rows(I).Cells(7).Style.ForeColor = Color.Blue
        End With

    End Sub
    Private Sub Chart1_Shows()
        Cursor.Current = Cursors.WaitCursor
        ' The chart is hidden only when all three series checkboxes are cleared. The points are
        ' still rebuilt below either way.
        If CheckEdit1.Checked = False And CheckEdit2.Checked = False And CheckEdit3.Checked = False Then
            Chart1.Visible = False
        Else
            Chart1.Visible = True
        End If
        Try
            ' Clearing all three series first means unchecked series end up empty rather than
            ' keeping stale points.
            Chart1.Series("Series1").Points.Clear()
            Chart1.Series("Series2").Points.Clear()
            Chart1.Series("Series3").Points.Clear()
            ' If Combo_Graf holds neither text, each series keeps its previous chart type.
            If Combo_Graf.Text = "กราฟเส้น" Then
                Chart1.Series("Series1").ChartType = DataVisualization.Charting.SeriesChartType.Spline
                Chart1.Series("Series2").ChartType = DataVisualization.Charting.SeriesChartType.Spline
                Chart1.Series("Series3").ChartType = DataVisualization.Charting.SeriesChartType.Spline
            ElseIf Combo_Graf.Text = "กราฟแท่ง" Then
                Chart1.Series("Series1").ChartType = DataVisualization.Charting.SeriesChartType.Column
                Chart1.Series("Series2").ChartType = DataVisualization.Charting.SeriesChartType.Column
                Chart1.Series("Series3").ChartType = DataVisualization.Charting.SeriesChartType.Column
            End If
            ' Each shop row adds one point per checked series, with the book name from column 4 as
            ' the X value and the formatted amount text from column 5, 6 or 7 as the Y value.
            For I As Integer = 0 To DataGridView1.Rows.Count - 1
                ' A Nothing cell compares equal to "" in this string comparison, so the totals
                ' row, which sets no shop ID, is left off the chart.
                If DataGridView1.Rows(I).Cells(1).Value <> "" Then
                    If CheckEdit1.Checked = True Then
                        Chart1.Series("Series1") _
                        .Points.AddXY(DataGridView1.Rows(I).Cells(4).Value.ToString, _
                                      DataGridView1.Rows(I).Cells(5).Value.ToString)
                    End If
                    If CheckEdit2.Checked = True Then
                        Chart1.Series("Series2") _
                            .Points.AddXY(DataGridView1.Rows(I).Cells(4).Value.ToString, _
                                          DataGridView1.Rows(I).Cells(6).Value.ToString)
                    End If
                    If CheckEdit3.Checked = True Then
                        Chart1.Series("Series3") _
                            .Points.AddXY(DataGridView1.Rows(I).Cells(4).Value.ToString, _
                                          DataGridView1.Rows(I).Cells(7).Value.ToString)
                    End If
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Btn_AdNew_Click(sender As Object, e As EventArgs) Handles Btn_AdNew.Click
        With frm_BookAdnew
            ' New-book mode disables the book-ID edit button; edit mode below enables it.
            .Btn_Edit_Book_ID.Enabled = False
            .Btn_Save.Text = "บันทึกข้อมูล"
            .Btn_Save.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Cursor.Current = Cursors.WaitCursor
        ' A negative RowIndex means a header click, which needs no action.
        If e.RowIndex < 0 Then Exit Sub
        Try
            With frm_BookAdnew
                ' The book number in column 3 is the key used by the edit, transfer and delete
                ' queries below.
                Dim ID As String = DataGridView1.Rows(e.RowIndex).Cells(3).Value
                ''------------Edit Data
                If DataGridView1.Columns(e.ColumnIndex).HeaderText = "แก้ใขรายการ" Then
                    ' TOP(1) with inner joins needs a tb_Token_Line row for this book; with none,
                    ' Rows(0) throws and the outer handler shows the error.
                    M_cd.Sql = "select TOP(1) TB.Shop_ID, TS.Shop_Name, TB.Book_Number, TB.Book_Acc, TBL.Token_Line, TBL.Userid_Line,TBL.Groupid_Line, TBL.ON_OFF, TBL.Alert_sen 
                        from tb_Book_ACC TB 
                        inner join tb_Shop TS ON TB.Shop_ID=TS.Shop_ID 
                        inner join tb_Token_Line TBL ON TB.Book_Number=TBL.Book_Number 
                        where TB.Book_Number='" & Replace(ID, "'", "''") & "'"
                    Dim dt As DataTable = CType(M_cd.cmd_excuteTeDataTable(), DataTable)
                    .Lbl_Shop_ID.Text = dt.Rows(0).Item("Shop_ID").ToString
                    .Combo_Shop_Select.Text = dt.Rows(0).Item("Shop_Name").ToString
                    .Txt_Book_ID.Text = dt.Rows(0).Item("Book_Number").ToString
                    .Txt_Book_name.Text = dt.Rows(0).Item("Book_Acc").ToString
                    .Txt_Access_Token_Line.Text = dt.Rows(0).Item("Token_Line").ToString
                    .txt_Userid_line.Text = dt.Rows(0).Item("Userid_Line").ToString
                    .Txt_Groupid_Line.Text = dt.Rows(0).Item("Groupid_Line").ToString
                    ' Only the exact value "ON" turns the toggle on; any other value leaves it
                    ' off.
                    If dt.Rows(0).Item("ON_OFF") = "ON" Then
                        .ToggleSwitch1.IsOn = True
                    Else
                        .ToggleSwitch1.IsOn = False
                    End If
                    .Chk_ALert_sen.Checked = dt.Rows(0).Item("Alert_sen")
                    ' The picture is cleared first so a book without a stored image does not show
                    ' the previous one. The inner Try swallows a missing row or unreadable bytes.
                    .PictureBox1.Image = Nothing
                    Try
                        M_cd.Sql = "select * from Tb_Pic_Book where Book_Number='" & Replace(ID, "'", "''") & "'"
                        Dim dt_Pic_Book As DataTable = CType(M_cd.cmd_excuteTeDataTable(), DataTable)
                        Dim data As Byte() = dt_Pic_Book.Rows(0).Item("Pic_Book")
                        .PictureBox1.Image = Bitmap.FromStream(New MemoryStream(data))
                    Catch ex As Exception

                    End Try
                    ' The book number is locked in edit mode, and only the enabled
                    ' Btn_Edit_Book_ID can change it.
                    .Txt_Book_ID.Enabled = False
                    .Btn_Edit_Book_ID.Enabled = True
                    ''--------Show data Save_Edid
                    .Btn_Save.Text = "แก้ใขข้อมูล"
                    .Btn_Save.ForeColor = Color.Red
                    .ShowDialog()
                    ''------------Edit_Money
                ElseIf DataGridView1.Columns(e.ColumnIndex).HeaderText = "โอนยอดเงิน" Then
                    ' The non-empty shop ID check keeps the totals row from opening a transfer.
                    If DataGridView1.Rows(e.RowIndex).Cells(1).Value <> "" Then
                        Dim SHOP_ID As String = DataGridView1.Rows(e.RowIndex).Cells(1).Value
                        Dim SHOP_NAME As String = DataGridView1.Rows(e.RowIndex).Cells(2).Value
                        Dim Book_Acc As String = DataGridView1.Rows(e.RowIndex).Cells(4).Value
                        ' The formatted balance text, such as "1,250.00", is converted back to a
                        ' Double here and reformatted for the transfer form.
                        Dim Balance_M As Double = DataGridView1.Rows(e.RowIndex).Cells(7).Value
                        With frm_Book_Money_Tranfer
                            ' The transfer form is reset on each open: today's date, amount "0.00"
                            ' and empty target fields.
                            .DateTimePicker1.Value = Today
                            .Lbl_Shop_ID1.Text = SHOP_ID
                            .Lbl_Book_ID1.Text = ID
                            .Txt_ShopName1.Text = SHOP_NAME
                            .Txt_BookName1.Text = Book_Acc
                            .Txt_Money_Balanc1.Text = Balance_M.ToString("#,##0.00")
                            .Txt_MoneyOnl.Text = "0.00"
                            .Txt_ShopName2.Clear()
                            .Txt_BookName2.Clear()
                            .ShowDialog()
                        End With
                    End If

                    ''--------------Delete Data
                ElseIf DataGridView1.Columns(e.ColumnIndex).HeaderText = "ลบรายการ" Then
                    ' With no tb_Book_ACC rows the sums are DBNull, and the CDbl calls below throw
                    ' into the outer handler.
                    M_cd.Sql = "select SUM(Money_RCV)as Money_RCV, SUM(Money_Pay)as Money_Pay from tb_Book_ACC where Book_Number='" & Replace(ID, "'", "''") & "'"
                    Dim dt As DataTable = CType(M_cd.cmd_excuteTeDataTable(), DataTable)
                    ' Any positive receipt total blocks deletion before the payment total is
                    ' checked. Zero or negative totals let the check pass.
                    If CDbl(dt.Rows(0).Item("Money_RCV")) > 0 Then
                        M_cd.msg_confirm("ไม่สามารถลบได้ ! เนื่องจากมียอดรายรับบันทึกอยู่ ", "แจ้งเตือน")
                        Exit Sub
                    ElseIf CDbl(dt.Rows(0).Item("Money_Pay")) > 0 Then
                        M_cd.msg_confirm("ไม่สามารถลบได้ ! เนื่องจากมียอดรายจ่ายบันทึกอยู่ ", "แจ้งเตือน")
                        Exit Sub
                    ElseIf M_cd.confirm("คุณต้องการดำเนินการ ลบรายการ " & DataGridView1.Rows(e.RowIndex).Cells(4).Value & "  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                        Exit Sub
                    Else
                        Try
                            ' Dependent rows are removed before tb_Book_ACC and tb_Token_Line.
                            ' The message fails only when both the tb_Book_ACC and tb_Token_Line
                            ' deletes remove no rows. Deletes that already ran stay done.
                            M_cd.Sql = "delete from Tb_Pic_Book where Book_Number='" & Replace(ID, "'", "''") & "'"
                            If M_cd.cmd_excuteNonquery() = 0 Then
                            End If
                            M_cd.Sql = "delete from Tb_Permission_Book where Book_Number='" & Replace(ID, "'", "''") & "'"
                            If M_cd.cmd_excuteNonquery() = 0 Then
                            End If
                            M_cd.Sql = "delete from tb_Book_ACC where Book_Number='" & Replace(ID, "'", "''") & "'"
                            ' The row count is kept so the final test can weigh both the
                            ' tb_Book_ACC and tb_Token_Line deletes.
                            Dim Book_Rows = M_cd.cmd_excuteNonquery()
                            M_cd.Sql = "delete from tb_Token_Line where Book_Number='" & Replace(ID, "'", "''") & "'"
                            If M_cd.cmd_excuteNonquery() = 0 AndAlso Book_Rows = 0 Then
                                M_cd.msg_confirm("ไม่สามารถลบได้ !", "แจ้งเตือน")
                                Exit Sub
                            Else
                                M_cd.msg_ok("ลบรายการสำเร็จ", "สำเร็จ")
                                ' This refreshes the grid and then the chart.
                                Search_Data()
                                ' Also runs Chart1_Shows so the chart no longer shows the deleted
                                ' book.
                                Chart1_Shows()
                            End If
                        Catch ex As Exception
                            M_cd.msg_confirm("กระบวนการผิดพลาด !" & ex.Message, "แจ้งเตือน")
                            Exit Sub
                        End Try
                    End If
                End If
            End With
        Catch ex As Exception
            ' Errors from queries or forms opened in any branch end up here and are shown with the
            ' exception text.
            M_cd.msg_confirm("ผิดพลาด " & ex.Message, "แจ้งเตือน")
        End Try

    End Sub


    Private Sub Combo_Shop_Select_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_Shop_Select.KeyPress, Combo_Graf.KeyPress
        ' Marking every key as handled blocks typing in both combo boxes, so their text can only
        ' come from the list.
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Redraws the chart from the current grid rows and has no Handles clause of its own.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Chart1_Shows()
    End Sub
End Class
