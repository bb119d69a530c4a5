''' <summary>
''' Lists bank-book entries for the current shop within a date range, filters them by book name and
''' detail text, and drives editing, deleting and printing of a selected bill.
''' Search_Data_ToDatagrirdview rebuilds the grid from TB_Book_Bank joined to TB_Book_Bank_Sub and
''' refreshes the RCV and PAY totals; load, reset, search, Enter in the search box and a book change
''' all call it. A cell click stores the row's bill ID, type and detail in form fields, which the
''' context menu and the edit, delete and print handlers then read, so a row must be clicked before
''' those actions. Every query goes through the shared Sql variable to the cmd_excute helpers, so
''' each handler sets Sql right before executing it.
''' </summary>
Public Class Frm_ListRCV_Pay
    ''' <summary>
    ''' Set from the clicked row's column 5 and used by the edit, delete and print handlers to
    ''' address every sub-entry of that bill.
    ''' </summary>
    Dim Bil_ID As String
    Dim List_Detail As String
    Dim Type1 As String
    Private Sub Frm_ListRCV_Pay_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        Me.Icon = My.Resources.Home_icon
        ' The default range covers the current month, from its first day to its last.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)
        Sql = "select Distinct Book_Name from TB_Book_Bank Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' ORDER BY Book_Name ASC"
        ' The helper reads the Sql set just above and fills the combo with the distinct book
        ' names.
        cmd_excuteComboBoxAndListBox(Combo_BookName)
        ' The all-books entry is appended after the names, so it sits last in the list.
        Combo_BookName.Items.Add("ทั้งหมด")
        Call Search_Data_ToDatagrirdview()
    End Sub

    Private Sub Btn_Save_ad_Click(sender As Object, e As EventArgs) Handles Btn_Save_ad.Click
        ' The default instance is cleared before it is shown modally, so values left from an
        ' earlier edit do not carry over into a new entry.
        With Frm_NewRCV_Pay
            .Clear_Texbox()
            .ShowDialog()
        End With
    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Marking Enter as handled stops the default key processing, so the key only triggers
            ' the search.
            e.Handled = True
            Call Search_Data_ToDatagrirdview()
        End If
    End Sub

    Private Sub Combo_BookName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_BookName.SelectedIndexChanged
        Call Search_Data_ToDatagrirdview()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Search_Data_ToDatagrirdview()
    End Sub

    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        ' Choosing the all-books text makes the search take the branch without a Book_Name filter.
        Combo_BookName.Text = "ทั้งหมด"
        txt_Search.Text = ""
        Call Search_Data_ToDatagrirdview()
    End Sub

    ''' <summary>
    ''' Friend, so other forms can call it to refresh this list.
    ''' </summary>
    Friend Sub Search_Data_ToDatagrirdview()
        With DataGridView1
            .Rows.Clear()
            If Combo_BookName.Text = "ทั้งหมด" Then
                ' Both bounds pass through GetdateStart and Between is inclusive. Replace doubles
                ' single quotes so the search text stays inside the Like literal. An empty search
                ' gives '%%', which matches any non-null detail. String.Format has no placeholders
                ' here, so the text passes through unchanged.
                Sql = String.Format("select Format(Date1,'dd MMM yyyy','TH')as Date1TH, * from TB_Book_Bank TB inner join TB_Book_Bank_Sub TBS ON TB.Book_ID=TBS.Book_ID Where TB.Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND Date1 Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND Bil_Detail Like '%" & Replace(txt_Search.Text, "'", "''") & "%' Order By Date1,Bil_ID ASC")
            Else
                Sql = String.Format("select Format(Date1,'dd MMM yyyy','TH')as Date1TH, * from TB_Book_Bank TB inner join TB_Book_Bank_Sub TBS ON TB.Book_ID=TBS.Book_ID Where TB.Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND Date1 Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND Book_Name='" & Replace(Combo_BookName.Text, "'", "''") & "'  AND Bil_Detail Like '%" & Replace(txt_Search.Text, "'", "''") & "%' Order By Date1,Bil_ID ASC")
            End If
            Dim dt As DataTable = cmd_excuteTeDataTable()
            ' The grid was cleared first, so index a is also the index of the row just added.
            ' Column 0 is never filled here.
            For a = 0 To dt.Rows.Count - 1
                .Rows.Add()
                .Rows(a).Height = 25
                ' 1-based running number for display.
                .Rows(a).Cells(1).Value = a + 1
                .Rows(a).Cells(2).Value = dt.Rows(a)("Book_ID").ToString
                .Rows(a).Cells(3).Value = dt.Rows(a)("Book_Name").ToString
                .Rows(a).Cells(4).Value = dt.Rows(a)("Date1TH").ToString
                .Rows(a).Cells(5).Value = dt.Rows(a)("Bil_ID").ToString
                .Rows(a).Cells(6).Value = dt.Rows(a)("Bil_Number").ToString
                .Rows(a).Cells(7).Value = dt.Rows(a)("Type1").ToString
                .Rows(a).Cells(8).Value = dt.Rows(a)("Bil_Detail").ToString
                ' Amounts are stored as formatted text, for example 1234.5 becomes "1,234.50".
                .Rows(a).Cells(9).Value = CDbl(dt.Rows(a)("RCV")).ToString("#,##0.00")
                .Rows(a).Cells(10).Value = CDbl(dt.Rows(a)("PAY")).ToString("#,##0.00")

                ' Rows whose Type1 is the receipt value are drawn green in cells 1 to 10; every
                ' other type is drawn red.
                If dt.Rows(a)("Type1").ToString = "รายรับ" Then
                    .Rows(a).Cells(1).Style.ForeColor = Color.Green
                    .Rows(a).Cells(2).Style.ForeColor = Color.Green
                    .Rows(a).Cells(3).Style.ForeColor = Color.Green
                    .Rows(a).Cells(4).Style.ForeColor = Color.Green
                    .Rows(a).Cells(5).Style.ForeColor = Color.Green
                    .Rows(a).Cells(6).Style.ForeColor = Color.Green
                    .Rows(a).Cells(7).Style.ForeColor = Color.Green
                    .Rows(a).Cells(8).Style.ForeColor = Color.Green
                    .Rows(a).Cells(9).Style.ForeColor = Color.Green
                    .Rows(a).Cells(10).Style.ForeColor = Color.Green
                Else
                    .Rows(a).Cells(1).Style.ForeColor = Color.Red
                    .Rows(a).Cells(2).Style.ForeColor = Color.Red
                    .Rows(a).Cells(3).Style.ForeColor = Color.Red
                    .Rows(a).Cells(4).Style.ForeColor = Color.Red
                    .Rows(a).Cells(5).Style.ForeColor = Color.Red
                    .Rows(a).Cells(6).Style.ForeColor = Color.Red
                    .Rows(a).Cells(7).Style.ForeColor = Color.Red
                    .Rows(a).Cells(8).Style.ForeColor = Color.Red
                    .Rows(a).Cells(9).Style.ForeColor = Color.Red
                    .Rows(a).Cells(10).Style.ForeColor = Color.Red
                End If
            Next
            Dim sf As String = "###,###,##0.00"
            ' Totals are summed from the displayed grid columns 9 and 10, so they cover only the
            ' rows the current filter shows.
            Dim T_RCV As Double = Sum_Column_DataGridView(DataGridView1, 9)
            Dim T_PAY As Double = Sum_Column_DataGridView(DataGridView1, 10)
            ' With this format, 1234567.8 shows as "1,234,567.80" and 0 as "0.00".
            Txt_T_RCV.Text = Format(T_RCV, sf)
            Txt_T_Pay.Text = Format(T_PAY, sf)
        End With
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' A header click gives RowIndex -1, and Rows(-1) throws; the empty Catch swallows it and
        ' keeps the values from the previous click.
        Try
            With DataGridView1
                Bil_ID = DataGridView1.Rows(e.RowIndex).Cells(5).Value
                Type1 = DataGridView1.Rows(e.RowIndex).Cells(7).Value
                List_Detail = DataGridView1.Rows(e.RowIndex).Cells(8).Value
                ' The bill fields are stored on any cell click, but the menu opens only for the
                ' column whose header text is "...".
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    ' MousePosition is in screen coordinates, which is what
                    ' ContextMenuStrip.Show(Point) expects.
                    Dim location As Point = New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip1.Show(location)
                End If
            End With
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Btn_Select_OK_Click(sender As Object, e As EventArgs) Handles Btn_Select_OK.Click
        With Frm_NewRCV_Pay
            ' The query returns one row per sub-entry of the bill. The left join keeps lines
            ' without a matching customer, and CS_Name is then empty.
            Sql = String.Format("select * from TB_Book_Bank TB inner join TB_Book_Bank_Sub TBS ON TB.Book_ID=TBS.Book_ID left join TB_Customer TBC ON TBS.Cus_ID=TBC.CS_ID Where TBS.Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' And TBS.Bil_ID='" & Replace(Bil_ID, "'", "''") & "'")
            Dim dt As DataTable = cmd_excuteTeDataTable()

            ' Header fields come from the first row, so the bill must have at least one row here.
            .DateTimePicker1.Value = CDate(dt.Rows(0)("Date1").ToString)
            .Txt_Bil_ID.Text = dt.Rows(0)("Bil_ID").ToString
            .Combo_BookName.Text = dt.Rows(0)("Book_Name").ToString
            .Combo_Cus_Name.Text = dt.Rows(0)("CS_Name").ToString

            ' Both radio buttons are set explicitly, so the result does not depend on their
            ' earlier state.
            If dt.Rows(0)("Type1").ToString = "รายรับ" Then
                .RadioButton1_RCV.Checked = True
                .RadioButton_Pay.Checked = False
            Else
                .RadioButton1_RCV.Checked = False
                .RadioButton_Pay.Checked = True
            End If

            With .DataGridView1
                .Rows.Clear()
                For a = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(a).Height = 28
                    .Rows(a).Cells(2).Value = a + 1
                    .Rows(a).Cells(3).Value = dt.Rows(a)("Bil_Number").ToString
                    .Rows(a).Cells(4).Value = dt.Rows(a)("Bil_Detail").ToString
                    ' The type is read from row 0 for every line, so all lines show RCV or all
                    ' show PAY.
                    If dt.Rows(0)("Type1").ToString = "รายรับ" Then
                        .Rows(a).Cells(5).Value = CDbl(dt.Rows(a)("RCV")).ToString("#,##0.00")
                    Else
                        .Rows(a).Cells(5).Value = CDbl(dt.Rows(a)("PAY")).ToString("#,##0.00")
                    End If
                Next
            End With

            Dim sf As String = "###,###,##0.00"
            ' The total is summed from the formatted column 5 of the edit form's grid.
            Dim T_Price As Double = Sum_Column_DataGridView(.DataGridView1, 5)
            .Txt_Total_Price.Text = Format(T_Price, sf)

            ' All fields are filled before ShowDialog because the call blocks until the dialog
            ' closes.
            .ShowDialog()
        End With
    End Sub

    Private Sub Btn_Del1_Click(sender As Object, e As EventArgs) Handles Btn_Del1.Click
        If confirm("คุณต้องการ ลบข้อมูลบิลเลขที่ ( " & Bil_ID & " ) ทุกๆ รายการ ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If
        Try
            ' Only the TB_Book_Bank_Sub lines of this bill for the current shop are deleted; the
            ' TB_Book_Bank book rows are not touched.
            Sql = "delete from TB_Book_Bank_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' And Bil_ID='" & Replace(Bil_ID, "'", "''") & "'"
            ' A result of 0 is taken to mean nothing was deleted. Otherwise the grid is reloaded
            ' before the success message appears.
            If cmd_excuteNonquery() = 0 Then
                msg_confirm("ลบข้อมูล ไม่สำเร็จ", "แจ้งเตือน")
            Else
                Call Search_Data_ToDatagrirdview()
                msg_ok("ลบข้อมูลสำเร็จ", "สำเร็จ")
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' This runs each time the menu opens, so the button states follow the detail of the row
    ''' clicked last.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' For these four detail values, print and delete are always disabled, and only edit
        ' depends on the user's permission flag.
        If List_Detail = "สัญญาเงินกู้" Or List_Detail = "สัญญาซื้อขาย" Or List_Detail = "สัญญาค้ำประกัน" Or List_Detail = "สัญญารับสภาพหนี้" Then
            Btn_Print.Enabled = False
            Btn_Del1.Enabled = False

            ' The account row of the logged-in user must exist, because row 0 is read without a
            ' check.
            Sql = "select * from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text & "'"
            Dim dt As DataTable = cmd_excuteTeDataTable()
            ' Editing is enabled only when the account's Chk_12 value equals "1".
            If dt.Rows(0)("Chk_12") = "1" Then
                Btn_Select_OK.Enabled = True
            Else
                Btn_Select_OK.Enabled = False
            End If
        Else
            ' For other details, print is always enabled, while edit and delete both follow
            ' Chk_12.
            Btn_Print.Enabled = True
            Sql = "select * from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text & "'"
            Dim dt As DataTable = cmd_excuteTeDataTable()
            If dt.Rows(0)("Chk_12") = "1" Then
                Btn_Select_OK.Enabled = True
                Btn_Del1.Enabled = True
            Else
                Btn_Select_OK.Enabled = False
                Btn_Del1.Enabled = False
            End If
        End If
    End Sub

    Private Sub PriToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        Call Print_Preview_RCV_Pay()
    End Sub

    Private Sub Print_Preview_RCV_Pay()
        With frm_Repot_Print_Preview
            Cursor.Current = Cursors.WaitCursor
            ' Total_M is aliased to RCV or PAY according to the type stored from the clicked row.
            ' The filter uses Bil_ID alone, without the shop.
            If Type1 = "รายรับ" Then
                Sql = String.Format("select Format(Date1,'dd MMMM yyyy','TH')as Date1TH, (RCV)as Total_M , * from TB_Book_Bank TB inner join TB_Book_Bank_Sub TBS ON TB.Book_ID=TBS.Book_ID left join TB_Customer TBC ON TBS.Cus_ID=TBC.CS_ID inner join tb_Shop TS ON TBS.Shop_ID=TS.Shop_ID Where Bil_ID='" & Replace(Bil_ID, "'", "''") & "'")
            Else
                Sql = String.Format("select Format(Date1,'dd MMMM yyyy','TH')as Date1TH, (PAY)as Total_M , * from TB_Book_Bank TB inner join TB_Book_Bank_Sub TBS ON TB.Book_ID=TBS.Book_ID left join TB_Customer TBC ON TBS.Cus_ID=TBC.CS_ID inner join tb_Shop TS ON TBS.Shop_ID=TS.Shop_ID Where Bil_ID='" & Replace(Bil_ID, "'", "''") & "'")
            End If
            Dim stdReport As New Print_Preview_RCV_Pay
            Dim sqlDs As New Telerik.Reporting.SqlDataSource
            ' An empty switch setting selects Cn_Report; any other value selects Cn_Report2.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlDs.ConnectionString = Cn_Report
                ' The report source captures this Sql now, because Sql is overwritten for the
                ' totals query below.
                sqlDs.SelectCommand = Sql
            Else
                sqlDs.ConnectionString = Cn_Report2
                sqlDs.SelectCommand = Sql
            End If
            Dim upd As New MoneyExt

            ' Grouping by Type1 gives one summed row per type on the bill. Row 0 decides the
            ' title, label and amount in words.
            Sql = String.Format("select Type1, SUM(RCV)as RCV, SUM(PAY)as PAY from TB_Book_Bank_Sub Where Bil_ID='" & Replace(Bil_ID, "'", "''") & "' GROUP BY Type1")
            Dim dtt As DataTable = cmd_excuteTeDataTable()

            ' The title and label follow the grouped result, not the Type1 stored from the clicked
            ' row.
            If dtt.Rows(0)("Type1").ToString = "รายรับ" Then
                stdReport.Txt_Title_Bill_TH.Value = "ใบสำคัญรับ"
                stdReport.Lbl_Cus.Value = "รับจาก :"

                'แปลงเงินเป็นตัวหนังสื่อ
                Dim T_M As String = "( " & upd.NumberToThaiWord(CDbl(dtt.Rows(0)("RCV").ToString)) & " )"
                stdReport.T_Thai_Bath.Value = T_M
            Else
                stdReport.Txt_Title_Bill_TH.Value = "ใบสำคัญจ่าย"
                stdReport.Lbl_Cus.Value = "จ่ายให้ :"

                'แปลงเงินเป็นตัวหนังสื่อ
                Dim T_M As String = "( " & upd.NumberToThaiWord(CDbl(dtt.Rows(0)("PAY").ToString)) & " )"
                stdReport.T_Thai_Bath.Value = T_M
            End If


            ' The data source is attached last, then the viewer is refreshed and shown modally.
            stdReport.DataSource = sqlDs
            .ReportViewer_PrintPreview.ReportSource = stdReport
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
    End Sub


End Class
