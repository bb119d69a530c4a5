' Lists income and expense bills from tb_Book_ACC for the logged-in user and lets the user
' inspect, edit, delete and print them. On load, the user's account flags decide which bill types
' the type filter offers; later, the popup menus use the same flags to enable or disable edit and
' delete. Every filter change calls Search_Data_Datagridview1, which rebuilds DataGridView1 with
' one summed row per bill and then a total row. Clicking a row stores its bill number, type,
' status and line id in form fields. Those fields then drive the detail grid, the popup menu
' actions and the print previews, so a row must be clicked before any of them run. Each print
' preview builds a Telerik report whose data source reruns the detail query, while extra queries
' supply the payment method, the total in Thai words and optional printed terms.
Imports DevExpress.XtraSplashScreen
Imports Telerik.Reporting.Processing

Public Class frm_Save_Money_List
    ''' <summary>
    ''' Account flags read from tb_User_Account on load, where the code treats "1" as on. Chk_1 and
    ''' Chk_2 decide which bill types (income, expense) the type filter offers and which group of
    ''' search queries runs. Chk_10 and Chk_11 enable the edit and delete menu items.
    ''' </summary>
    Dim Chk_1 As String
    Dim Chk_2 As String
    Dim Chk_10 As String
    Dim Chk_11 As String
    ''' <summary>
    ''' Bill number of the last clicked row in either grid. The edit, delete, detail and print
    ''' queries all use it as their key. If a click lookup fails, it keeps the value from the
    ''' previous click.
    ''' </summary>
    Dim Number As String
    ''' <summary>
    ''' Bill type text ("รายรับ" income or "รายจ่าย" expense) of the last clicked main-grid row. It
    ''' chooses the captions and colours, and which money columns the edit form and the reports use.
    ''' </summary>
    Dim TypeM As String
    ''' <summary>
    ''' Status text read from column 12 of the clicked main-grid row. For income bills stored as
    ''' "Quotation", the grid shows "เสนอราคา", so that is the value the print code compares
    ''' against. Other statuses keep their stored text, such as "Receipt" or "สร้างใหม่".
    ''' </summary>
    Dim Bil_status As String
    ''' <summary>
    ''' Lineid and Rowsid come from the clicked detail-grid row. Lineid is the database line key
    ''' used for single-line delete, and Rowsid is only the displayed line number used in messages.
    ''' </summary>
    Dim Lineid As String
    Dim Rowsid As String
    ''' <summary>
    ''' Collects the numbered terms text for the 80mm label. Lines are appended to it, so each label
    ''' print clears it first.
    ''' </summary>
    Dim Bil_Remark As String
    ''' <summary>
    ''' Loads the user's flags, fills both filter combos and runs the first search. dt.Rows(0)
    ''' requires a tb_User_Account row for the logged-in username; without one, the load throws.
    ''' </summary>
    Private Sub frm_Save_Money_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor

        ' The query helpers take no arguments, so the shared Sql variable must be set just before
        ' each call. Every query in this form follows that set-then-call order.
        Sql = "select * from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text & "'"
        Dim dt As DataTable = cmd_excuteTeDataTable()
        Chk_1 = dt.Rows(0).Item("Chk_1").ToString
        Chk_2 = dt.Rows(0).Item("Chk_2").ToString
        Chk_10 = dt.Rows(0).Item("Chk_10").ToString
        Chk_11 = dt.Rows(0).Item("Chk_11").ToString
        ' Only the permitted types are offered. With one permitted type the combo holds just that
        ' type, so searches always filter on it. With both, "ทั้งหมด" (all) is added and selected.
        ' When both flags are "0", nothing is added and the search matches none of its permission
        ' branches, so no query runs.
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
        End If
        ' Books come only from Tb_Permission_Book rows for this user, de-duplicated and sorted.
        ' "ทั้งหมด" is appended after the helper fills the list, so it appears last and serves as
        ' the no-book-filter choice.
        Sql = "SELECT DISTINCT Book_name FROM Tb_Permission_Book Where Username='" & Frm_main.Lbl_Username.Text & "' ORDER BY Book_name ASC"
        cmd_excuteComboBoxAndListBox(Combo_BookName)
        Combo_BookName.Items.Add("ทั้งหมด")

        ' The first search runs only after both combos are filled, because its query choice
        ' branches on their text.
        Call Search_Data_Datagridview1()
    End Sub

    ''' <summary>
    ''' Swallowing every key keeps the type combo's text to its listed items, which the search
    ''' branches compare against exactly.
    ''' </summary>
    Private Sub Combo_Type_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_Type.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Any type change reruns the full search, so the grid never shows rows for an old filter.
    ''' </summary>
    Private Sub Combo_Type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Type.SelectedIndexChanged
        Call Search_Data_Datagridview1()
    End Sub

    ''' <summary>
    ''' Only toggles visibility. The detail grid is filled on the next main-grid click while this
    ''' box is checked.
    ''' </summary>
    Private Sub Chk_Shows_DetailList_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Shows_DetailList.CheckedChanged
        If Chk_Shows_DetailList.Checked Then
            Group_Detail.Visible = True
        Else
            Group_Detail.Visible = False
        End If
    End Sub

    Private Sub Combo_BookName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_BookName.SelectedIndexChanged
        Cursor.Current = Cursors.WaitCursor
        Call Search_Data_Datagridview1()
    End Sub

    Private Sub Txt_search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_search.KeyPress
        ' Enter (character 13) runs the search. Marking the key handled keeps it from reaching the
        ' text box.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Call Search_Data_Datagridview1()
        End If
    End Sub

    Private Sub Btn_search_Click(sender As Object, e As EventArgs) Handles Btn_search.Click
        Call Search_Data_Datagridview1()
    End Sub

    ''' <summary>
    ''' Doubles single quotes so a value can sit inside a quoted SQL literal, e.g. O'Neil becomes
    ''' O''Neil. It is applied to the search text, book, type, bill number and line id.
    ''' </summary>
    Private Function SqlText(value As String) As String
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' Rebuilds DataGridView1. It formats the columns and picks one of twelve query texts from the
    ''' permission flags and the two combos. It then writes one row per bill, colours rows by type
    ''' and status, and appends a total row. Being Friend, it is reachable from elsewhere in the
    ''' assembly.
    ''' </summary>
    Friend Sub Search_Data_Datagridview1()
        With DataGridView1
            Cursor.Current = Cursors.WaitCursor

            ' Column layout that every reader of this grid depends on: 1 row number, 2 date, 3
            ' type, 4 book, 5 bill number, 6 customer, 7 quantity, 8 received, 9 paid, 10 remark,
            ' 11 user, 12 status, 13 payment method. The click handler reads columns 3, 5 and 12
            ' by index, so reordering them changes what gets selected.
            .ColumnCount = 14
            ' 11-point Tahoma applies to every cell; the total row later overrides its own cells
            ' with bold 10-point.
            .Font = New Font("Tahoma", 11, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft


            ' Columns 2 to 9 are read-only, so displayed values can't be typed over. This includes
            ' the type and bill number cells that the click handler reads back.
            .Columns(2).ReadOnly = True
            .Columns(3).ReadOnly = True
            .Columns(4).ReadOnly = True
            .Columns(5).ReadOnly = True
            .Columns(6).ReadOnly = True
            .Columns(7).ReadOnly = True
            .Columns(8).ReadOnly = True
            .Columns(9).ReadOnly = True
            ' Income-only users: every variant pins Type_M to "รายรับ". Each variant groups by
            ' bill fields and sums Qty and both money totals, so a bill with several lines becomes
            ' one row. The join on Tb_Permission_Book keeps only books this user holds, and both
            ' dates pass through GetdateStart_EN. A book clause is added only when the book combo
            ' isn't "ทั้งหมด", and a type clause only when the type combo isn't; e.g. book "A"
            ' with type all adds just Book_Acc='A'.
            If Chk_1 = "1" And Chk_2 = "0" Then
                If Combo_BookName.Text = "ทั้งหมด" And Combo_Type.Text = "ทั้งหมด" Then
                    Sql = String.Format("select TB.Type_M,Format(TB.FT_date,'dd MMMM yy','TH')as FT_dateTH,TB.Book_Acc,TB.Number, TC.Cus_Name_Last, TB.Remark_Bil,TB.Username, TB.Bill_Status,TB.Pay_BY, SUM(TB.Qty)as T_Qty, SUM(TB.Total_Money_RCV)as T_RCV, SUM(TB.Total_Money_Pay)as T_Pay from tb_Book_ACC TB inner join Tb_Customer TC On TB.Cus_id=TC.Cus_ID inner join tb_Shop TBS ON TB.shop_ID=TBS.shop_ID inner join Tb_Permission_Book TBP_B ON TB.Book_Number=TBP_B.Book_Number Where TB.Type_M='รายรับ' AND TB.FT_Date Between '" & GetdateStart_EN(DateTimePicker1.Value) & "' AND '" & GetdateStart_EN(DateTimePicker2.Value) & "' AND TC.Cus_Name_Last like '%" & SqlText(Txt_search.Text) & "%' AND TBP_B.Username='" & Frm_main.Lbl_Username.Text & "' Group By TB.Type_M,TB.FT_date,TB.Book_Acc,TB.Number, TC.Cus_Name_Last, TB.Remark_Bil,TB.Username, TB.Bill_Status,TB.Pay_BY Order By TB.FT_Date,Number ASC")
                ElseIf Combo_BookName.Text <> "ทั้งหมด" And Combo_Type.Text = "ทั้งหมด" Then
                    Sql = String.Format("select TB.Type_M,Format(TB.FT_date,'dd MMMM yy','TH')as FT_dateTH,TB.Book_Acc,TB.Number, TC.Cus_Name_Last, TB.Remark_Bil,TB.Username, TB.Bill_Status,TB.Pay_BY, SUM(TB.Qty)as T_Qty, SUM(TB.Total_Money_RCV)as T_RCV, SUM(TB.Total_Money_Pay)as T_Pay from tb_Book_ACC TB inner join Tb_Customer TC On TB.Cus_id=TC.Cus_ID inner join tb_Shop TBS ON TB.shop_ID=TBS.shop_ID inner join Tb_Permission_Book TBP_B ON TB.Book_Number=TBP_B.Book_Number Where TB.Type_M='รายรับ' AND TB.FT_Date Between '" & GetdateStart_EN(DateTimePicker1.Value) & "' AND '" & GetdateStart_EN(DateTimePicker2.Value) & "' AND TC.Cus_Name_Last like '%" & SqlText(Txt_search.Text) & "%' AND TBP_B.Username='" & Frm_main.Lbl_Username.Text & "' AND TB.Book_Acc='" & SqlText(Combo_BookName.Text) & "' Group By TB.Type_M,TB.FT_date,TB.Book_Acc,TB.Number, TC.Cus_Name_Last, TB.Remark_Bil,TB.Username, TB.Bill_Status,TB.Pay_BY Order By TB.FT_Date,Number ASC")
                ElseIf Combo_BookName.Text <> "ทั้งหมด" And Combo_Type.Text <> "ทั้งหมด" Then
                    ' Both filters applied: the book clause and a type clause that here repeats
                    ' the fixed Type_M.
                    Sql = String.Format("select TB.Type_M,Format(TB.FT_date,'dd MMMM yy','TH')as FT_dateTH,TB.Book_Acc,TB.Number, TC.Cus_Name_Last, TB.Remark_Bil,TB.Username, TB.Bill_Status,TB.Pay_BY, SUM(TB.Qty)as T_Qty, SUM(TB.Total_Money_RCV)as T_RCV, SUM(TB.Total_Money_Pay)as T_Pay from tb_Book_ACC TB inner join Tb_Customer TC On TB.Cus_id=TC.Cus_ID inner join tb_Shop TBS ON TB.shop_ID=TBS.shop_ID inner join Tb_Permission_Book TBP_B ON TB.Book_Number=TBP_B.Book_Number Where TB.Type_M='รายรับ' AND TB.FT_Date Between '" & GetdateStart_EN(DateTimePicker1.Value) & "' AND '" & GetdateStart_EN(DateTimePicker2.Value) & "' AND TC.Cus_Name_Last like '%" & SqlText(Txt_search.Text) & "%' AND TBP_B.Username='" & Frm_main.Lbl_Username.Text & "' AND TB.Book_Acc='" & SqlText(Combo_BookName.Text) & "' AND TB.Type_M='" & SqlText(Combo_Type.Text) & "' Group By TB.Type_M,TB.FT_date,TB.Book_Acc,TB.Number, TC.Cus_Name_Last, TB.Remark_Bil,TB.Username, TB.Bill_Status,TB.Pay_BY Order By TB.FT_Date,Number ASC")
                ElseIf Combo_BookName.Text = "ทั้งหมด" And Combo_Type.Text <> "ทั้งหมด" Then
                    Sql = String.Format("select TB.Type_M,Format(TB.FT_date,'dd MMMM yy','TH')as FT_dateTH,TB.Book_Acc,TB.Number, TC.Cus_Name_Last, TB.Remark_Bil,TB.Username, TB.Bill_Status,TB.Pay_BY, SUM(TB.Qty)as T_Qty, SUM(TB.Total_Money_RCV)as T_RCV, SUM(TB.Total_Money_Pay)as T_Pay from tb_Book_ACC TB inner join Tb_Customer TC On TB.Cus_id=TC.Cus_ID inner join tb_Shop TBS ON TB.shop_ID=TBS.shop_ID inner join Tb_Permission_Book TBP_B ON TB.Book_Number=TBP_B.Book_Number Where TB.Type_M='รายรับ' AND TB.FT_Date Between '" & GetdateStart_EN(DateTimePicker1.Value) & "' AND '" & GetdateStart_EN(DateTimePicker2.Value) & "' AND TC.Cus_Name_Last like '%" & SqlText(Txt_search.Text) & "%' AND TBP_B.Username='" & Frm_main.Lbl_Username.Text & "' AND TB.Type_M='" & SqlText(Combo_Type.Text) & "' Group By TB.Type_M,TB.FT_date,TB.Book_Acc,TB.Number, TC.Cus_Name_Last, TB.Remark_Bil,TB.Username, TB.Bill_Status,TB.Pay_BY Order By TB.FT_Date,Number ASC")
                End If
                ' Clearing the rows before the loop lets index ia match the DataTable index. It
                ' also removes the total row left by the previous search.
                Dim dt As DataTable = cmd_excuteTeDataTable()
                .Rows.Clear()
                ' With zero results the loop is skipped, and the grid ends up holding only the
                ' total row.
                For ia = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(ia).Height = 25
                    ' Row numbers are 1-based display order, e.g. the third result shows 3.
                    .Rows(ia).Cells(1).Value = ia + 1
                    .Rows(ia).Cells(2).Value = dt.Rows(ia).Item("FT_dateTH").ToString
                    .Rows(ia).Cells(3).Value = dt.Rows(ia).Item("Type_M").ToString
                    .Rows(ia).Cells(4).Value = dt.Rows(ia).Item("Book_Acc").ToString
                    .Rows(ia).Cells(5).Value = dt.Rows(ia).Item("Number").ToString
                    .Rows(ia).Cells(6).Value = dt.Rows(ia).Item("Cus_Name_Last").ToString
                    ' CDbl throws on a DBNull sum. The format gives thousands separators and two
                    ' decimals, e.g. 1234.5 becomes "1,234.50".
                    .Rows(ia).Cells(7).Value = CDbl(dt.Rows(ia).Item("T_Qty")).ToString("#,##0.00")
                    .Rows(ia).Cells(8).Value = CDbl(dt.Rows(ia).Item("T_RCV")).ToString("#,##0.00")
                    .Rows(ia).Cells(9).Value = CDbl(dt.Rows(ia).Item("T_Pay")).ToString("#,##0.00")
                    .Rows(ia).Cells(10).Value = dt.Rows(ia).Item("Remark_Bil").ToString
                    .Rows(ia).Cells(11).Value = dt.Rows(ia).Item("Username").ToString
                    .Rows(ia).Cells(12).Value = dt.Rows(ia).Item("Bill_Status").ToString
                    .Rows(ia).Cells(13).Value = dt.Rows(ia).Item("Pay_BY").ToString


                    ' Income rows get green text in columns 2 to 9 and 12.
                    If dt.Rows(ia).Item("Type_M").ToString = "รายรับ" Then
                        .Rows(ia).Cells(2).Style.ForeColor = Drawing.Color.Green
                        .Rows(ia).Cells(3).Style.ForeColor = Drawing.Color.Green
                        .Rows(ia).Cells(4).Style.ForeColor = Drawing.Color.Green
                        .Rows(ia).Cells(5).Style.ForeColor = Drawing.Color.Green
                        .Rows(ia).Cells(6).Style.ForeColor = Drawing.Color.Green
                        .Rows(ia).Cells(7).Style.ForeColor = Drawing.Color.Green
                        .Rows(ia).Cells(8).Style.ForeColor = Drawing.Color.Green
                        .Rows(ia).Cells(9).Style.ForeColor = Drawing.Color.Green
                        .Rows(ia).Cells(12).Style.ForeColor = Drawing.Color.Green
                        ' A stored "Quotation" status, matched exactly, adds an orange background.
                        ' The status cell is rewritten to "เสนอราคา", which is the text Bil_status
                        ' later picks up on click.
                        If dt.Rows(ia).Item("Bill_Status").ToString = "Quotation" Then
                            .Rows(ia).Cells(2).Style.BackColor = Drawing.Color.Orange
                            .Rows(ia).Cells(3).Style.BackColor = Drawing.Color.Orange
                            .Rows(ia).Cells(4).Style.BackColor = Drawing.Color.Orange
                            .Rows(ia).Cells(5).Style.BackColor = Drawing.Color.Orange
                            .Rows(ia).Cells(6).Style.BackColor = Drawing.Color.Orange
                            .Rows(ia).Cells(7).Style.BackColor = Drawing.Color.Orange
                            .Rows(ia).Cells(8).Style.BackColor = Drawing.Color.Orange
                            .Rows(ia).Cells(9).Style.BackColor = Drawing.Color.Orange
                            .Rows(ia).Cells(12).Style.BackColor = Drawing.Color.Orange
                            .Rows(ia).Cells(12).Value = "เสนอราคา"
                        End If
                    ElseIf dt.Rows(ia).Item("Type_M").ToString = "รายจ่าย" Then
                        .Rows(ia).Cells(2).Style.ForeColor = Drawing.Color.Red
                        .Rows(ia).Cells(3).Style.ForeColor = Drawing.Color.Red
                        .Rows(ia).Cells(4).Style.ForeColor = Drawing.Color.Red
                        .Rows(ia).Cells(5).Style.ForeColor = Drawing.Color.Red
                        .Rows(ia).Cells(6).Style.ForeColor = Drawing.Color.Red
                        .Rows(ia).Cells(7).Style.ForeColor = Drawing.Color.Red
                        .Rows(ia).Cells(8).Style.ForeColor = Drawing.Color.Red
                        .Rows(ia).Cells(9).Style.ForeColor = Drawing.Color.Red
                        .Rows(ia).Cells(12).Style.ForeColor = Drawing.Color.Red
                    End If
                Next

            ElseIf Chk_1 = "0" And Chk_2 = "1" Then
                If Combo_BookName.Text = "ทั้งหมด" And Combo_Type.Text = "ทั้งหมด" Then
                    Sql = String.Format("select TB.Type_M,Format(TB.FT_date,'dd MMMM yy','TH')as FT_dateTH,TB.Book_Acc,TB.Number, TC.Cus_Name_Last, TB.Remark_Bil,TB.Username, TB.Bill_Status,TB.Pay_BY, SUM(TB.Qty)as T_Qty, SUM(TB.Total_Money_RCV)as T_RCV, SUM(TB.Total_Money_Pay)as T_Pay from tb_Book_ACC TB inner join Tb_Customer TC On TB.Cus_id=TC.Cus_ID inner join tb_Shop TBS ON TB.shop_ID=TBS.shop_ID inner join Tb_Permission_Book TBP_B ON TB.Book_Number=TBP_B.Book_Number Where TB.Type_M='รายจ่าย' AND TB.FT_Date Between '" & GetdateStart_EN(DateTimePicker1.Value) & "' AND '" & GetdateStart_EN(DateTimePicker2.Value) & "' AND TC.Cus_Name_Last like '%" & SqlText(Txt_search.Text) & "%' AND TBP_B.Username='" & Frm_main.Lbl_Username.Text & "' Group By TB.Type_M,TB.FT_date,TB.Book_Acc,TB.Number, TC.Cus_Name_Last, TB.Remark_Bil,TB.Username, TB.Bill_Status,TB.Pay_BY Order By TB.FT_Date,Number ASC")
                ElseIf Combo_BookName.Text <> "ทั้งหมด" And Combo_Type.Text = "ทั้งหมด" Then
                    Sql = String.Format("select TB.Type_M,Format(TB.FT_date,'dd MMMM yy','TH')as FT_dateTH,TB.Book_Acc,TB.Number, TC.Cus_Name_Last, TB.Remark_Bil,TB.Username, TB.Bill_Status,TB.Pay_BY, SUM(TB.Qty)as T_Qty, SUM(TB.Total_Money_RCV)as T_RCV, SUM(TB.Total_Money_Pay)as T_Pay from tb_Book_ACC TB inner join Tb_Customer TC On TB.Cus_id=TC.Cus_ID inner join tb_Shop TBS ON TB.shop_ID=TBS.shop_ID inner join Tb_Permission_Book TBP_B ON TB.Book_Number=TBP_B.Book_Number Where TB.Type_M='รายจ่าย' AND TB.FT_Date Between '" & GetdateStart_EN(DateTimePicker1.Value) & "' AND '" & GetdateStart_EN(DateTimePicker2.Value) & "' AND TC.Cus_Name_Last like '%" & SqlText(Txt_search.Text) & "%' AND TBP_B.Username='" & Frm_main.Lbl_Username.Text & "' AND TB.Book_Acc='" & SqlText(Combo_BookName.Text) & "' Group By TB.Type_M,TB.FT_date,TB.Book_Acc,TB.Number, TC.Cus_Name_Last, TB.Remark_Bil,TB.Username, TB.Bill_Status,TB.Pay_BY Order By TB.FT_Date,Number ASC")
                ElseIf Combo_BookName.Text <> "ทั้งหมด" And Combo_Type.Text <> "ทั้งหมด" Then
                    Sql = String.Format("select TB.Type_M,Format(TB.FT_date,'dd MMMM yy','TH')as FT_dateTH,TB.Book_Acc,TB.Number, TC.Cus_Name_Last, TB.Remark_Bil,TB.Username, TB.Bill_Status,TB.Pay_BY, SUM(TB.Qty)as T_Qty, SUM(TB.Total_Money_RCV)as T_RCV, SUM(TB.Total_Money_Pay)as T_Pay from tb_Book_ACC TB inner join Tb_Customer TC On TB.Cus_id=TC.Cus_ID inner join tb_Shop TBS ON TB.shop_ID=TBS.shop_ID inner join Tb_Permission_Book TBP_B ON TB.Book_Number=TBP_B.Book_Number Where TB.Type_M='รายจ่าย' AND TB.FT_Date Between '" & GetdateStart_EN(DateTimePicker1.Value) & "' AND '" & GetdateStart_EN(DateTimePicker2.Value) & "' AND TC.Cus_Name_Last like '%" & SqlText(Txt_search.Text) & "%' AND TBP_B.Username='" & Frm_main.Lbl_Username.Text & "' AND TB.Book_Acc='" & SqlText(Combo_BookName.Text) & "' AND TB.Type_M='" & SqlText(Combo_Type.Text) & "' Group By TB.Type_M,TB.FT_date,TB.Book_Acc,TB.Number, TC.Cus_Name_Last, TB.Remark_Bil,TB.Username, TB.Bill_Status,TB.Pay_BY Order By TB.FT_Date,Number ASC")
                ElseIf Combo_BookName.Text = "ทั้งหมด" And Combo_Type.Text <> "ทั้งหมด" Then
                    Sql = String.Format("select TB.Type_M,Format(TB.FT_date,'dd MMMM yy','TH')as FT_dateTH,TB.Book_Acc,TB.Number, TC.Cus_Name_Last, TB.Remark_Bil,TB.Username, TB.Bill_Status,TB.Pay_BY, SUM(TB.Qty)as T_Qty, SUM(TB.Total_Money_RCV)as T_RCV, SUM(TB.Total_Money_Pay)as T_Pay from tb_Book_ACC TB inner join Tb_Customer TC On TB.Cus_id=TC.Cus_ID inner join tb_Shop TBS ON TB.shop_ID=TBS.shop_ID inner join Tb_Permission_Book TBP_B ON TB.Book_Number=TBP_B.Book_Number Where TB.Type_M='รายจ่าย' AND TB.FT_Date Between '" & GetdateStart_EN(DateTimePicker1.Value) & "' AND '" & GetdateStart_EN(DateTimePicker2.Value) & "' AND TC.Cus_Name_Last like '%" & SqlText(Txt_search.Text) & "%' AND TBP_B.Username='" & Frm_main.Lbl_Username.Text & "' AND TB.Type_M='" & SqlText(Combo_Type.Text) & "' Group By TB.Type_M,TB.FT_date,TB.Book_Acc,TB.Number, TC.Cus_Name_Last, TB.Remark_Bil,TB.Username, TB.Bill_Status,TB.Pay_BY Order By TB.FT_Date,Number ASC")
                End If
                Dim dt As DataTable = cmd_excuteTeDataTable()
                .Rows.Clear()
                ' ib plays the same role as ia above: the DataTable index, which is also the grid
                ' row index after the clear.
                For ib = 0 To dt.Rows.Count - 1
                    .Rows.Add()

                    .Rows(ib).Height = 25
                    .Rows(ib).Cells(1).Value = ib + 1
                    .Rows(ib).Cells(2).Value = dt.Rows(ib).Item("FT_dateTH").ToString
                    .Rows(ib).Cells(3).Value = dt.Rows(ib).Item("Type_M").ToString
                    .Rows(ib).Cells(4).Value = dt.Rows(ib).Item("Book_Acc").ToString
                    .Rows(ib).Cells(5).Value = dt.Rows(ib).Item("Number").ToString
                    .Rows(ib).Cells(6).Value = dt.Rows(ib).Item("Cus_Name_Last").ToString
                    .Rows(ib).Cells(7).Value = CDbl(dt.Rows(ib).Item("T_Qty")).ToString("#,##0.00")
                    .Rows(ib).Cells(8).Value = CDbl(dt.Rows(ib).Item("T_RCV")).ToString("#,##0.00")
                    .Rows(ib).Cells(9).Value = CDbl(dt.Rows(ib).Item("T_Pay")).ToString("#,##0.00")
                    .Rows(ib).Cells(10).Value = dt.Rows(ib).Item("Remark_Bil").ToString
                    .Rows(ib).Cells(11).Value = dt.Rows(ib).Item("Username").ToString
                    .Rows(ib).Cells(12).Value = dt.Rows(ib).Item("Bill_Status").ToString
                    .Rows(ib).Cells(13).Value = dt.Rows(ib).Item("Pay_BY").ToString

                    If dt.Rows(ib).Item("Type_M").ToString = "รายรับ" Then
                        .Rows(ib).Cells(2).Style.ForeColor = Drawing.Color.Green
                        .Rows(ib).Cells(3).Style.ForeColor = Drawing.Color.Green
                        .Rows(ib).Cells(4).Style.ForeColor = Drawing.Color.Green
                        .Rows(ib).Cells(5).Style.ForeColor = Drawing.Color.Green
                        .Rows(ib).Cells(6).Style.ForeColor = Drawing.Color.Green
                        .Rows(ib).Cells(7).Style.ForeColor = Drawing.Color.Green
                        .Rows(ib).Cells(8).Style.ForeColor = Drawing.Color.Green
                        .Rows(ib).Cells(9).Style.ForeColor = Drawing.Color.Green
                        .Rows(ib).Cells(12).Style.ForeColor = Drawing.Color.Green

                        If dt.Rows(ib).Item("Bill_Status").ToString = "Quotation" Then
                            .Rows(ib).Cells(2).Style.BackColor = Drawing.Color.Orange
                            .Rows(ib).Cells(3).Style.BackColor = Drawing.Color.Orange
                            .Rows(ib).Cells(4).Style.BackColor = Drawing.Color.Orange
                            .Rows(ib).Cells(5).Style.BackColor = Drawing.Color.Orange
                            .Rows(ib).Cells(6).Style.BackColor = Drawing.Color.Orange
                            .Rows(ib).Cells(7).Style.BackColor = Drawing.Color.Orange
                            .Rows(ib).Cells(8).Style.BackColor = Drawing.Color.Orange
                            .Rows(ib).Cells(9).Style.BackColor = Drawing.Color.Orange
                            .Rows(ib).Cells(12).Style.BackColor = Drawing.Color.Orange
                            .Rows(ib).Cells(12).Value = "เสนอราคา"
                        End If
                    ElseIf dt.Rows(ib).Item("Type_M").ToString = "รายจ่าย" Then
                        .Rows(ib).Cells(2).Style.ForeColor = Drawing.Color.Red
                        .Rows(ib).Cells(3).Style.ForeColor = Drawing.Color.Red
                        .Rows(ib).Cells(4).Style.ForeColor = Drawing.Color.Red
                        .Rows(ib).Cells(5).Style.ForeColor = Drawing.Color.Red
                        .Rows(ib).Cells(6).Style.ForeColor = Drawing.Color.Red
                        .Rows(ib).Cells(7).Style.ForeColor = Drawing.Color.Red
                        .Rows(ib).Cells(8).Style.ForeColor = Drawing.Color.Red
                        .Rows(ib).Cells(9).Style.ForeColor = Drawing.Color.Red
                        .Rows(ib).Cells(12).Style.ForeColor = Drawing.Color.Red
                    End If
                Next
            ElseIf Chk_1 = "1" And Chk_2 = "1" Then
                If Combo_BookName.Text = "ทั้งหมด" And Combo_Type.Text = "ทั้งหมด" Then
                    ' Same grouping and permission join as above, without a Type_M clause.
                    Sql = String.Format("select TB.Type_M,Format(TB.FT_date,'dd MMMM yy','TH')as FT_dateTH,TB.Book_Acc,TB.Number, TC.Cus_Name_Last, TB.Remark_Bil,TB.Username, TB.Bill_Status,TB.Pay_BY, SUM(TB.Qty)as T_Qty, SUM(TB.Total_Money_RCV)as T_RCV, SUM(TB.Total_Money_Pay)as T_Pay from tb_Book_ACC TB inner join Tb_Customer TC On TB.Cus_id=TC.Cus_ID inner join tb_Shop TBS ON TB.shop_ID=TBS.shop_ID inner join Tb_Permission_Book TBP_B ON TB.Book_Number=TBP_B.Book_Number Where TB.FT_Date Between '" & GetdateStart_EN(DateTimePicker1.Value) & "' AND '" & GetdateStart_EN(DateTimePicker2.Value) & "' AND TC.Cus_Name_Last like '%" & SqlText(Txt_search.Text) & "%' AND TBP_B.Username='" & Frm_main.Lbl_Username.Text & "' Group By TB.Type_M,TB.FT_date,TB.Book_Acc,TB.Number, TC.Cus_Name_Last, TB.Remark_Bil,TB.Username, TB.Bill_Status,TB.Pay_BY Order By TB.FT_Date,Number ASC")
                ElseIf Combo_BookName.Text <> "ทั้งหมด" And Combo_Type.Text = "ทั้งหมด" Then
                    Sql = String.Format("select TB.Type_M,Format(TB.FT_date,'dd MMMM yy','TH')as FT_dateTH,TB.Book_Acc,TB.Number, TC.Cus_Name_Last, TB.Remark_Bil,TB.Username, TB.Bill_Status,TB.Pay_BY, SUM(TB.Qty)as T_Qty, SUM(TB.Total_Money_RCV)as T_RCV, SUM(TB.Total_Money_Pay)as T_Pay from tb_Book_ACC TB inner join Tb_Customer TC On TB.Cus_id=TC.Cus_ID inner join tb_Shop TBS ON TB.shop_ID=TBS.shop_ID inner join Tb_Permission_Book TBP_B ON TB.Book_Number=TBP_B.Book_Number Where TB.FT_Date Between '" & GetdateStart_EN(DateTimePicker1.Value) & "' AND '" & GetdateStart_EN(DateTimePicker2.Value) & "' AND TC.Cus_Name_Last like '%" & SqlText(Txt_search.Text) & "%' AND TBP_B.Username='" & Frm_main.Lbl_Username.Text & "' AND TB.Book_Acc='" & SqlText(Combo_BookName.Text) & "' Group By TB.Type_M,TB.FT_date,TB.Book_Acc,TB.Number, TC.Cus_Name_Last, TB.Remark_Bil,TB.Username, TB.Bill_Status,TB.Pay_BY Order By TB.FT_Date,Number ASC")
                ElseIf Combo_BookName.Text <> "ทั้งหมด" And Combo_Type.Text <> "ทั้งหมด" Then
                    Sql = String.Format("select TB.Type_M,Format(TB.FT_date,'dd MMMM yy','TH')as FT_dateTH,TB.Book_Acc,TB.Number, TC.Cus_Name_Last, TB.Remark_Bil,TB.Username, TB.Bill_Status,TB.Pay_BY, SUM(TB.Qty)as T_Qty, SUM(TB.Total_Money_RCV)as T_RCV, SUM(TB.Total_Money_Pay)as T_Pay from tb_Book_ACC TB inner join Tb_Customer TC On TB.Cus_id=TC.Cus_ID inner join tb_Shop TBS ON TB.shop_ID=TBS.shop_ID inner join Tb_Permission_Book TBP_B ON TB.Book_Number=TBP_B.Book_Number Where TB.FT_Date Between '" & GetdateStart_EN(DateTimePicker1.Value) & "' AND '" & GetdateStart_EN(DateTimePicker2.Value) & "' AND TC.Cus_Name_Last like '%" & SqlText(Txt_search.Text) & "%' AND TBP_B.Username='" & Frm_main.Lbl_Username.Text & "' AND TB.Book_Acc='" & SqlText(Combo_BookName.Text) & "' AND TB.Type_M='" & SqlText(Combo_Type.Text) & "' Group By TB.Type_M,TB.FT_date,TB.Book_Acc,TB.Number, TC.Cus_Name_Last, TB.Remark_Bil,TB.Username, TB.Bill_Status,TB.Pay_BY Order By TB.FT_Date,Number ASC")
                ElseIf Combo_BookName.Text = "ทั้งหมด" And Combo_Type.Text <> "ทั้งหมด" Then
                    Sql = String.Format("select TB.Type_M,Format(TB.FT_date,'dd MMMM yy','TH')as FT_dateTH,TB.Book_Acc,TB.Number, TC.Cus_Name_Last, TB.Remark_Bil,TB.Username, TB.Bill_Status,TB.Pay_BY, SUM(TB.Qty)as T_Qty, SUM(TB.Total_Money_RCV)as T_RCV, SUM(TB.Total_Money_Pay)as T_Pay from tb_Book_ACC TB inner join Tb_Customer TC On TB.Cus_id=TC.Cus_ID inner join tb_Shop TBS ON TB.shop_ID=TBS.shop_ID inner join Tb_Permission_Book TBP_B ON TB.Book_Number=TBP_B.Book_Number Where TB.FT_Date Between '" & GetdateStart_EN(DateTimePicker1.Value) & "' AND '" & GetdateStart_EN(DateTimePicker2.Value) & "' AND TC.Cus_Name_Last like '%" & SqlText(Txt_search.Text) & "%' AND TBP_B.Username='" & Frm_main.Lbl_Username.Text & "' AND TB.Type_M='" & SqlText(Combo_Type.Text) & "' Group By TB.Type_M,TB.FT_date,TB.Book_Acc,TB.Number, TC.Cus_Name_Last, TB.Remark_Bil,TB.Username, TB.Bill_Status,TB.Pay_BY Order By TB.FT_Date,Number ASC")
                End If
                Dim dt As DataTable = cmd_excuteTeDataTable()
                .Rows.Clear()
                For ia = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(ia).Height = 25
                    .Rows(ia).Cells(1).Value = ia + 1
                    .Rows(ia).Cells(2).Value = dt.Rows(ia).Item("FT_dateTH").ToString
                    .Rows(ia).Cells(3).Value = dt.Rows(ia).Item("Type_M").ToString
                    .Rows(ia).Cells(4).Value = dt.Rows(ia).Item("Book_Acc").ToString
                    .Rows(ia).Cells(5).Value = dt.Rows(ia).Item("Number").ToString
                    .Rows(ia).Cells(6).Value = dt.Rows(ia).Item("Cus_Name_Last").ToString
                    .Rows(ia).Cells(7).Value = CDbl(dt.Rows(ia).Item("T_Qty")).ToString("#,##0.00")
                    .Rows(ia).Cells(8).Value = CDbl(dt.Rows(ia).Item("T_RCV")).ToString("#,##0.00")
                    .Rows(ia).Cells(9).Value = CDbl(dt.Rows(ia).Item("T_Pay")).ToString("#,##0.00")
                    .Rows(ia).Cells(10).Value = dt.Rows(ia).Item("Remark_Bil").ToString
                    .Rows(ia).Cells(11).Value = dt.Rows(ia).Item("Username").ToString
                    .Rows(ia).Cells(12).Value = dt.Rows(ia).Item("Bill_Status").ToString
                    .Rows(ia).Cells(13).Value = dt.Rows(ia).Item("Pay_BY").ToString

                    If dt.Rows(ia).Item("Type_M").ToString = "รายรับ" Then
                        .Rows(ia).Cells(2).Style.ForeColor = Drawing.Color.Green
                        .Rows(ia).Cells(3).Style.ForeColor = Drawing.Color.Green
                        .Rows(ia).Cells(4).Style.ForeColor = Drawing.Color.Green
                        .Rows(ia).Cells(5).Style.ForeColor = Drawing.Color.Green
                        .Rows(ia).Cells(6).Style.ForeColor = Drawing.Color.Green
                        .Rows(ia).Cells(7).Style.ForeColor = Drawing.Color.Green
                        .Rows(ia).Cells(8).Style.ForeColor = Drawing.Color.Green
                        .Rows(ia).Cells(9).Style.ForeColor = Drawing.Color.Green
                        .Rows(ia).Cells(12).Style.ForeColor = Drawing.Color.Green

                        If dt.Rows(ia).Item("Bill_Status").ToString = "Quotation" Then
                            .Rows(ia).Cells(2).Style.BackColor = Drawing.Color.Orange
                            .Rows(ia).Cells(3).Style.BackColor = Drawing.Color.Orange
                            .Rows(ia).Cells(4).Style.BackColor = Drawing.Color.Orange
                            .Rows(ia).Cells(5).Style.BackColor = Drawing.Color.Orange
                            .Rows(ia).Cells(6).Style.BackColor = Drawing.Color.Orange
                            .Rows(ia).Cells(7).Style.BackColor = Drawing.Color.Orange
                            .Rows(ia).Cells(8).Style.BackColor = Drawing.Color.Orange
                            .Rows(ia).Cells(9).Style.BackColor = Drawing.Color.Orange
                            .Rows(ia).Cells(12).Style.BackColor = Drawing.Color.Orange
                            .Rows(ia).Cells(12).Value = "เสนอราคา"
                        End If
                    ElseIf dt.Rows(ia).Item("Type_M").ToString = "รายจ่าย" Then
                        .Rows(ia).Cells(2).Style.ForeColor = Drawing.Color.Red
                        .Rows(ia).Cells(3).Style.ForeColor = Drawing.Color.Red
                        .Rows(ia).Cells(4).Style.ForeColor = Drawing.Color.Red
                        .Rows(ia).Cells(5).Style.ForeColor = Drawing.Color.Red
                        .Rows(ia).Cells(6).Style.ForeColor = Drawing.Color.Red
                        .Rows(ia).Cells(7).Style.ForeColor = Drawing.Color.Red
                        .Rows(ia).Cells(8).Style.ForeColor = Drawing.Color.Red
                        .Rows(ia).Cells(9).Style.ForeColor = Drawing.Color.Red
                        .Rows(ia).Cells(12).Style.ForeColor = Drawing.Color.Red
                    End If
                Next
            End If

        End With

        ' Totals are summed from grid columns 7 to 9 after the data rows are written and before
        ' the total row is added, so the total row does not count itself.
        Dim Shu_Total_Qty, Shu_Total_Rcv, Shu_Total_Pay As Double
        Shu_Total_Qty = Sum_Column_DataGridView(DataGridView1, 7)
        Shu_Total_Rcv = Sum_Column_DataGridView(DataGridView1, 8)
        Shu_Total_Pay = Sum_Column_DataGridView(DataGridView1, 9)
        Dim style As String = "###,###,##0.00"
        With DataGridView1
            ' Rows.Count, taken before the add, is used as the index of the new total row.
            Dim Row_Count As Integer = .Rows.Count
            .Rows.Add(1)
            .Rows(Row_Count).Height = 25
            ' The total row has no bill number in column 5, so clicking it leaves Number as
            ' Nothing and no popup is shown.
            .Rows(Row_Count).Cells(6).Value = "ยอดรวม"
            ' This pattern renders e.g. 1234567.5 as "1,234,567.50" and a zero sum as "0.00".
            .Rows(Row_Count).Cells(7).Value = Format(Shu_Total_Qty, style)
            .Rows(Row_Count).Cells(8).Value = Format(Shu_Total_Rcv, style)
            .Rows(Row_Count).Cells(9).Value = Format(Shu_Total_Pay, style)
            '----------จัด Font Cell-----------------
            .Rows(Row_Count).Cells(6).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
            .Rows(Row_Count).Cells(7).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
            .Rows(Row_Count).Cells(8).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
            .Rows(Row_Count).Cells(9).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
            '---------จัดสี Cell-----------------
            .Rows(Row_Count).Cells(8).Style.ForeColor = Drawing.Color.Green
            .Rows(Row_Count).Cells(9).Style.ForeColor = Drawing.Color.Red
        End With

    End Sub

    ''' <summary>
    ''' Stores the clicked row's bill number, type and status. When the clicked column's header is
    ''' "แก้ใข", it shows the action popup at the mouse position. If the detail box is checked, it
    ''' also refreshes the detail grid.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            With DataGridView1
                Cursor.Current = Cursors.WaitCursor

                ' A header click gives RowIndex -1, so this lookup throws. The empty Catch then
                ' keeps the previous Number, TypeM and Bil_status.
                Number = .Rows(e.RowIndex).Cells(5).Value
                TypeM = .Rows(e.RowIndex).Cells(3).Value
                Bil_status = .Rows(e.RowIndex).Cells(12).Value

                ' The header text is matched exactly as spelled, "แก้ใข".
                If .Columns(e.ColumnIndex).HeaderText = "แก้ใข" Then
                    ' On the total row Number is Nothing, which Visual Basic treats as equal to an
                    ' empty string, so the popup appears only on bill rows.
                    If Number <> "" Then
                        Dim p As New Point(MousePosition.X, MousePosition.Y)
                        PopupMenu1.ShowPopup(p)
                    End If
                End If

            End With
        Catch ex As Exception

        End Try
        ' This sits outside the Try, so it still runs after a failed lookup and shows the lines of
        ' whichever bill Number last held.
        If Chk_Shows_DetailList.Checked Then
            Get_Data_Gridview2()
        End If
    End Sub

    Private Sub Btn_Edit_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles Btn_Edit.ItemClick
        Call Open_Edit_Bill()
    End Sub
    ''' <summary>
    ''' Fills the frm_Save_Money form for bill Number and shows it modally. The query returns one
    ''' row per line item: header fields come from the first row and the line grid from all rows.
    ''' With no rows for Number, dt.Rows(0) throws.
    ''' </summary>
    Private Sub Open_Edit_Bill()
        With frm_Save_Money
            Cursor.Current = Cursors.WaitCursor

            ' The inner joins to customer and shop supply the name and address fields, so a line
            ' whose customer or shop row is missing is not returned.
            Sql = "select * from tb_Book_ACC inner join Tb_Customer ON tb_Book_ACC.Cus_id=Tb_Customer.Cus_ID INNER JOIN tb_Shop ON tb_Book_ACC.Shop_ID = tb_shop.Shop_ID where tb_Book_ACC.Number='" & SqlText(Number) & "'"
            Dim dt As DataTable = cmd_excuteTeDataTable()
            .DateTimePicker1.Value = dt.Rows(0).Item("FT_Date")
            .Txt_Bil_ID.Text = dt.Rows(0).Item("Number").ToString
            .Lbl_Shop_ID.Text = dt.Rows(0).Item("Shop_ID").ToString
            .Combo_ShopName.Text = dt.Rows(0).Item("Shop_Name").ToString
            .Txt_Shop_Name.Text = dt.Rows(0).Item("Shop_Name").ToString
            ' Address parts are joined with single spaces, and an empty part still leaves its
            ' space.
            .Txt_Shop_Add.Text = dt.Rows(0).Item("Shop_Address").ToString & " " & dt.Rows(0).Item("Shop_Address2").ToString & " " & dt.Rows(0).Item("Shop_Phone").ToString
            .Txt_Book_ID.Text = dt.Rows(0).Item("Book_Number").ToString
            .Combo_BookName.Text = dt.Rows(0).Item("Book_Acc").ToString
            .Txt_BookName.Text = dt.Rows(0).Item("Book_Acc").ToString
            .Lbl_Cus_ID.Text = dt.Rows(0).Item("Cus_id").ToString
            .Combo_CusName.Text = dt.Rows(0).Item("Cus_Name_Last").ToString
            .Txt_CusName.Text = dt.Rows(0).Item("Cus_Name_Last").ToString
            .Txt_CusAdd.Text = dt.Rows(0).Item("Cus_Address").ToString & " " & dt.Rows(0).Item("Cus_Address2").ToString & " " & dt.Rows(0).Item("Cus_Phone").ToString & " " & dt.Rows(0).Item("Cus_Email").ToString & " " & dt.Rows(0).Item("Cus_BookName").ToString
            .Txt_Remark_Bil.Text = dt.Rows(0).Item("Remark_Bil").ToString
            .Combo_EmRCV.Text = dt.Rows(0).Item("EM_RCV").ToString
            .Combo_EmCheck.Text = dt.Rows(0).Item("EM_Pay").ToString
            .Combo_Approve.Text = dt.Rows(0).Item("Approve").ToString
            ' Exactly one payment-method box is checked for each of the three known values (cash,
            ' transfer, credit). Any other Pay_BY leaves the boxes as they were.
            If dt.Rows(0).Item("Pay_BY").ToString = "เงินสด" Then
                .Chk_Cash.Checked = True
                .Chk_Oln.Checked = False
                .Chk_Check_credit.Checked = False
            ElseIf dt.Rows(0).Item("Pay_BY").ToString = "เงินโอน" Then
                .Chk_Cash.Checked = False
                .Chk_Oln.Checked = True
                .Chk_Check_credit.Checked = False
            ElseIf dt.Rows(0).Item("Pay_BY").ToString = "เงินเครดิต" Then
                .Chk_Cash.Checked = False
                .Chk_Oln.Checked = False
                .Chk_Check_credit.Checked = True
            End If

            .Combo_M_BookName.Text = dt.Rows(0).Item("M_BookName").ToString
            .Txt_M_BankName.Text = dt.Rows(0).Item("M_BankName").ToString
            .Txt_M_BookNumber.Text = dt.Rows(0).Item("M_BookNumber").ToString
            .DateTimePicker2.Value = dt.Rows(0).Item("Date_MOln").ToString
            .Txt_Bil_ID_Print.Text = dt.Rows(0).Item("Number_Print").ToString

            ' Line layout on the edit form: 2 line number, 3 group, 4 bill no, 5 detail, 6
            ' quantity, 7 unit, 8 unit price, 9 line total, 10 remark.
            With .DataGridView1
                For ia = 0 To dt.Rows.Count - 1
                    .Rows.Add(1)
                    .Rows(ia).Height = 25
                    .Rows(ia).Cells(2).Value = ia + 1
                    .Rows(ia).Cells(3).Value = dt.Rows(ia).Item("Group_Detail").ToString
                    .Rows(ia).Cells(4).Value = dt.Rows(ia).Item("Bill_NO").ToString
                    .Rows(ia).Cells(5).Value = dt.Rows(ia).Item("Detail").ToString
                    .Rows(ia).Cells(6).Value = CDbl(dt.Rows(ia).Item("Qty")).ToString("#,##0.00")
                    .Rows(ia).Cells(7).Value = dt.Rows(ia).Item("Unit").ToString
                    ' The unit price comes from Money_RCV for income and Money_Pay for expense.
                    ' The line total is quantity times that price, e.g. 2 × 150 shows "300.00". A
                    ' row of any other type leaves both cells empty.
                    If dt.Rows(ia).Item("Type_M").ToString = "รายรับ" Then
                        .Rows(ia).Cells(8).Value = CDbl(dt.Rows(ia).Item("Money_RCV")).ToString("#,##0.00")
                        Dim Total_price As Double
                        Total_price = CDbl(dt.Rows(ia).Item("Qty")) * CDbl(dt.Rows(ia).Item("Money_RCV"))
                        .Rows(ia).Cells(9).Value = Total_price.ToString("#,##0.00")
                    ElseIf dt.Rows(ia).Item("Type_M").ToString = "รายจ่าย" Then
                        .Rows(ia).Cells(8).Value = CDbl(dt.Rows(ia).Item("Money_Pay")).ToString("#,##0.00")
                        Dim Total_price As Double
                        Total_price = CDbl(dt.Rows(ia).Item("Qty")) * CDbl(dt.Rows(ia).Item("Money_Pay"))
                        .Rows(ia).Cells(9).Value = Total_price.ToString("#,##0.00")
                    End If
                    .Rows(ia).Cells(10).Value = dt.Rows(ia).Item("Remark").ToString
                Next
            End With
            ' Called after every line is in the edit form's grid, so it works on the complete set.
            .Calcultor_Total()

            ' TypeM from the clicked row, not the query data, picks the edit form's captions and
            ' colours: green for income, red for expense.
            If TypeM = "รายรับ" Then
                .Txt_Type_M.Text = "บันทึกรายรับ"
                .Txt_Type_M.ForeColor = Drawing.Color.Green
                .Btn_Save.Text = "แก้ใขข้อมูล(รายรับ)"
                .Btn_Save.ForeColor = Drawing.Color.Green
                .GroupControl1.Text = "บันทึกข้อมูล(รายรับ)"
                .PanelControl5.ForeColor = Drawing.Color.Green
                .Lbl_Customer_Deler.Text = "รับเงินจาก.."
                .Lbl_Total_Qty.ForeColor = Drawing.Color.Green
                .Lbl_Total_Price.ForeColor = Drawing.Color.Green
                .Lbl_EmRCV.Text = "ผู้รับเงิน"

            ElseIf TypeM = "รายจ่าย" Then
                .Txt_Type_M.Text = "บันทึกรายจ่าย"
                .Txt_Type_M.ForeColor = Drawing.Color.Red
                .Btn_Save.Text = "แก้ใขข้อมูล(รายจ่าย)"
                .Btn_Save.ForeColor = Drawing.Color.Red
                .GroupControl1.Text = "บันทึกข้อมูล(รายจ่าย)"
                .PanelControl5.ForeColor = Drawing.Color.Red
                .Lbl_Customer_Deler.Text = "จ่ายให้.."
                .Lbl_Total_Qty.ForeColor = Drawing.Color.Red
                .Lbl_Total_Price.ForeColor = Drawing.Color.Red
                .Lbl_EmRCV.Text = "ผู้จัดทำ"
            End If
            ' ShowDialog blocks this handler until the edit form closes.
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Deletes, after confirmation, every tb_Book_ACC line with the selected bill number.
    ''' </summary>
    Private Sub Btn_Delete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles Btn_Delete.ItemClick
        ' Only MsgBoxResult.No cancels; any other answer proceeds with the delete.
        If confirm("คุณต้องการลบ (" & TypeM & ") เลขที่ " & Number & "  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        Else
            Cursor.Current = Cursors.WaitCursor

            Sql = "delete from tb_Book_ACC where Number='" & SqlText(Number) & "'"
            ' The helper's integer result is checked against zero. Zero is reported as a failure;
            ' otherwise the list is rebuilt before the success message, so the bill is already
            ' gone from view when the message appears.
            Dim dt As Integer = cmd_excuteNonquery()
            If dt = 0 Then
                msg_error("ลบข้อมูล (" & TypeM & ") เลขที่ " & Number & " ไม่สำเร็จ !", "ผิดพลาด")
            Else
                Call Search_Data_Datagridview1()
                msg_ok("ลบข้อมูล (" & TypeM & ") เลขที่ " & Number & " สำเร็จ !", "สำเร็จ")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Fills DataGridView2 with every line of bill Number, colours the lines by type and ends with
    ''' a total row from CalcuraterDgr2. Column 11 holds Lineid, which the detail click handler
    ''' reads for single-line delete.
    ''' </summary>
    Friend Sub Get_Data_Gridview2()
        With DataGridView2
            Cursor.Current = Cursors.WaitCursor

            ' Detail layout: 1 line number, 2 date, 3 type, 4 bill number, 5 detail, 6 quantity, 7
            ' unit, 8 unit price, 9 line total, 10 remark, 11 Lineid. Column 4 holds the bill
            ' number here, not column 5 as in the main grid.
            .ColumnCount = 12
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            ' Wrapping applies to every cell, so long detail and remark text breaks across lines.
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            .Columns(2).ReadOnly = True
            .Columns(3).ReadOnly = True
            .Columns(4).ReadOnly = True


            ' All columns of each line plus a Thai-formatted date. There is no join, because
            ' customer and shop fields are not shown here.
            Sql = String.Format("select Format(FT_date,'dd MMMM yy','TH')as FT_dateTH, * from tb_Book_ACC Where Number='" & SqlText(Number) & "'")
            Dim dt As DataTable = cmd_excuteTeDataTable()
            ' Clearing first drops the previous bill's lines and its total row.
            .Rows.Clear()
            For ia = 0 To dt.Rows.Count - 1
                .Rows.Add()
                .Rows(ia).Height = 25
                .Rows(ia).Cells(1).Value = ia + 1
                .Rows(ia).Cells(2).Value = dt.Rows(ia).Item("FT_dateTH").ToString
                .Rows(ia).Cells(3).Value = dt.Rows(ia).Item("Type_M").ToString
                .Rows(ia).Cells(4).Value = dt.Rows(ia).Item("Number").ToString
                .Rows(ia).Cells(5).Value = dt.Rows(ia).Item("Detail").ToString
                .Rows(ia).Cells(6).Value = CDbl(dt.Rows(ia).Item("Qty")).ToString("#,##0.00")
                .Rows(ia).Cells(7).Value = dt.Rows(ia).Item("Unit").ToString
                ' Same price rule as the edit form: Money_RCV for income, Money_Pay for expense,
                ' and line total = Qty × price.
                If dt.Rows(ia).Item("Type_M").ToString = "รายรับ" Then
                    .Rows(ia).Cells(8).Value = CDbl(dt.Rows(ia).Item("Money_RCV")).ToString("#,##0.00")
                    Dim Total_price As Double
                    Total_price = CDbl(dt.Rows(ia).Item("Qty")) * CDbl(dt.Rows(ia).Item("Money_RCV"))
                    .Rows(ia).Cells(9).Value = Total_price.ToString("#,##0.00")
                ElseIf dt.Rows(ia).Item("Type_M").ToString = "รายจ่าย" Then
                    .Rows(ia).Cells(8).Value = CDbl(dt.Rows(ia).Item("Money_Pay")).ToString("#,##0.00")
                    Dim Total_price As Double
                    Total_price = CDbl(dt.Rows(ia).Item("Qty")) * CDbl(dt.Rows(ia).Item("Money_Pay"))
                    .Rows(ia).Cells(9).Value = Total_price.ToString("#,##0.00")
                End If
                .Rows(ia).Cells(10).Value = dt.Rows(ia).Item("Remark").ToString
                .Rows(ia).Cells(11).Value = dt.Rows(ia).Item("Lineid").ToString

                If dt.Rows(ia).Item("Type_M").ToString = "รายรับ" Then
                    .Rows(ia).Cells(2).Style.ForeColor = Drawing.Color.Green
                    .Rows(ia).Cells(3).Style.ForeColor = Drawing.Color.Green
                    .Rows(ia).Cells(4).Style.ForeColor = Drawing.Color.Green
                    .Rows(ia).Cells(5).Style.ForeColor = Drawing.Color.Green
                    .Rows(ia).Cells(6).Style.ForeColor = Drawing.Color.Green
                    .Rows(ia).Cells(7).Style.ForeColor = Drawing.Color.Green
                    .Rows(ia).Cells(8).Style.ForeColor = Drawing.Color.Green
                    .Rows(ia).Cells(9).Style.ForeColor = Drawing.Color.Green
                ElseIf dt.Rows(ia).Item("Type_M").ToString = "รายจ่าย" Then
                    .Rows(ia).Cells(2).Style.ForeColor = Drawing.Color.Red
                    .Rows(ia).Cells(3).Style.ForeColor = Drawing.Color.Red
                    .Rows(ia).Cells(4).Style.ForeColor = Drawing.Color.Red
                    .Rows(ia).Cells(5).Style.ForeColor = Drawing.Color.Red
                    .Rows(ia).Cells(6).Style.ForeColor = Drawing.Color.Red
                    .Rows(ia).Cells(7).Style.ForeColor = Drawing.Color.Red
                    .Rows(ia).Cells(8).Style.ForeColor = Drawing.Color.Red
                    .Rows(ia).Cells(9).Style.ForeColor = Drawing.Color.Red
                End If
            Next
        End With
        ' The total row is appended only after all lines are written, so the sums cover exactly
        ' these lines.
        Call CalcuraterDgr2()
    End Sub

    ''' <summary>
    ''' Appends a total row summing quantity (column 6) and line totals (column 9). Any exception
    ''' from summing or adding the row shows a warning instead of propagating.
    ''' </summary>
    Private Sub CalcuraterDgr2()
        Try
            Dim Shu_Total_Qty, Shu_Total_Remark As Double
            Shu_Total_Qty = Sum_Column_DataGridView(DataGridView2, 6)
            Shu_Total_Remark = Sum_Column_DataGridView(DataGridView2, 9)
            Dim style As String = "###,###,##0.00"
            With DataGridView2
                Dim Row_Count As Integer = .Rows.Count
                .Rows.Add(1)
                .Rows(Row_Count).Height = 25
                ' The label goes in the detail column, and the row has no bill number in column 4,
                ' so clicking it never opens the popup.
                .Rows(Row_Count).Cells(5).Value = "ยอดรวม"
                .Rows(Row_Count).Cells(6).Value = Format(Shu_Total_Qty, style)
                .Rows(Row_Count).Cells(9).Value = Format(Shu_Total_Remark, style)
                .Rows(Row_Count).Cells(5).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                .Rows(Row_Count).Cells(6).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                .Rows(Row_Count).Cells(9).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
            End With
        Catch ex As Exception
            msg_confirm("รวมยอดรายการข้อมูลผิดพลาด !", "แจ้งเตือน")
        End Try
    End Sub

    ''' <summary>
    ''' Records the bill number, displayed line number and Lineid of the clicked detail line. It
    ''' shows the line popup when the "แก้ใข" column is clicked. A header click throws inside the
    ''' Try and is ignored, so the earlier values stay.
    ''' </summary>
    Private Sub DataGridView2_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        Try
            With DataGridView2
                Cursor.Current = Cursors.WaitCursor

                Number = .Rows(e.RowIndex).Cells(4).Value
                Rowsid = .Rows(e.RowIndex).Cells(1).Value
                Lineid = .Rows(e.RowIndex).Cells(11).Value

                If .Columns(e.ColumnIndex).HeaderText = "แก้ใข" Then
                    If Number <> "" Then
                        Dim p As New Point(MousePosition.X, MousePosition.Y)
                        PopupMenu2.ShowPopup(p)
                    End If
                End If
            End With
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Editing a line opens the whole bill, using the Number set by the detail-grid click.
    ''' </summary>
    Private Sub Btn_Edit_Dgrv2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles Btn_Edit_Dgrv2.ItemClick
        Call Open_Edit_Bill()
    End Sub

    ''' <summary>
    ''' Deletes one line by its Lineid, then refills only the detail grid. Rowsid appears in the
    ''' messages as the displayed line number.
    ''' </summary>
    Private Sub Btn_Delete_Dgrv2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles Btn_Delete_Dgrv2.ItemClick
        If confirm("คุณต้องการลบรายการที่ (" & Rowsid & ") เลขที่ " & Number & "  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        Else
            Cursor.Current = Cursors.WaitCursor

            ' LineID identifies a single line, unlike Number, which would remove the whole bill.
            Sql = "delete from tb_Book_ACC where LineID='" & SqlText(Lineid) & "'"
            Dim dt As Integer = cmd_excuteNonquery()
            If dt = 0 Then
                msg_error("ลบข้อมูล (" & Rowsid & ") เลขที่ " & Number & " ไม่สำเร็จ !", "ผิดพลาด")
            Else
                Call Get_Data_Gridview2()
                msg_ok("ลบข้อมูล (" & Rowsid & ") เลขที่ " & Number & " สำเร็จ !", "สำเร็จ")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Chooses a report from the bill status and the Bil_Title setting. Quotations print as the
    ''' 80mm label when that is the setting, and as the Receipt report otherwise. For other bills,
    ''' the voucher setting prints Print_Preview1. The receipt setting prints Print_Preview2 for
    ''' income and Print_Preview1 for expense. The label setting prints the label, and any other
    ''' setting falls back to Print_Preview1.
    ''' </summary>
    Private Sub Btn_PrinPreview1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles Btn_PrinPreview1.ItemClick

        PlaySoundEffect_Click()

        If Bil_status = "เสนอราคา" Then
            If My.Settings.Bil_Title = "Label80mm" Then
                Call Print_Preview_Label80mm()
            Else
                Call Print_Preview2()
            End If
        Else
            If My.Settings.Bil_Title = "ใบสำคัญรับ-จ่าย" Then
                Call Print_Preview1()
            ElseIf My.Settings.Bil_Title = "ใบเสร็จรับเงิน" Then
                If TypeM = "รายรับ" Then
                    Call Print_Preview2()
                Else
                    Call Print_Preview1()
                End If
            ElseIf My.Settings.Bil_Title = "Label80mm" Then
                Call Print_Preview_Label80mm()
            Else
                Call Print_Preview1()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same choice without the quotation check. An unrecognised Bil_Title prints nothing.
    ''' </summary>
    Private Sub Btn_PrinPreview2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles Btn_PrinPreview2.ItemClick

        PlaySoundEffect_Click()

        If My.Settings.Bil_Title = "ใบสำคัญรับ-จ่าย" Then
            Call Print_Preview1()
        ElseIf My.Settings.Bil_Title = "ใบเสร็จรับเงิน" Then
            If TypeM = "รายรับ" Then
                Call Print_Preview2()
            Else
                Call Print_Preview1()
            End If
        ElseIf My.Settings.Bil_Title = "Label80mm" Then
            Call Print_Preview_Label80mm()
        End If
    End Sub
    ''' <summary>
    ''' Builds the voucher report for bill Number. The detail query feeds both dt1 (payment method,
    ''' customer name) and the report's SqlDataSource. A second query sums the bill's money to
    ''' produce the total in Thai words.
    ''' </summary>
    Private Sub Print_Preview1()
        Cursor.Current = Cursors.WaitCursor

        With frm_Repot_Print_Preview

            ' Income selects Money_RCV and expense selects Money_Pay. In both, the bill total
            ' column is aliased Total_Money, so the report reads one name.
            If TypeM = "รายรับ" Then
                Sql = String.Format("SELECT TB.Number,TB.Number_Print, TB.Username, TB.Approve,TB.Bill_NO,TB.Book_Acc,TB.Book_Number,TB.Remark_Bil, Format( TB.Date_MOln,'dd MMMM yyyy','TH')as Date_MOlnTH,TB.Detail,TB.EM_Pay,TB.EM_RCV, Format( TB.FT_Date,'dd MMMM yyyy','TH')as FT_DateTH, TB.Pay_BY ,TB.M_BankName,TB.M_BookNumber,TB.M_BookName,TB.Qty, TB.Unit,TB.Money_RCV,(TB.Total_Money_RCV)as Total_Money ,TB.Unit,TBC.Cus_Address,TBC.Cus_Address2,TBC.Cus_Name_Last,TBC.Cus_Phone,TBC.Cus_Tax_ID,TBS.Shop_Name,TBS.Shop_Address,TBS.Shop_Address2,TBS.Shop_Phone,TBS.Shop_Tax_ID,TBS.Shop_Pic FROM TB_Book_ACC TB Left Join Tb_Customer TBC ON TB.Cus_id=TBC.Cus_ID Left join tb_Shop TBS ON TBS.Shop_ID=TB.Shop_ID Where Number='" & SqlText(Number) & "'")
            ElseIf TypeM = "รายจ่าย" Then
                Sql = String.Format("SELECT TB.Number,TB.Number_Print, TB.Username, TB.Approve,TB.Bill_NO,TB.Book_Acc,TB.Book_Number,TB.Remark_Bil, Format( TB.Date_MOln,'dd MMMM yyyy','TH')as Date_MOlnTH,TB.Detail,TB.EM_Pay,TB.EM_RCV, Format( TB.FT_Date,'dd MMMM yyyy','TH')as FT_DateTH, TB.Pay_BY ,TB.M_BankName,TB.M_BookNumber,TB.M_BookName,TB.Qty, TB.Unit,TB.Money_Pay,(TB.Total_Money_Pay)as Total_Money ,TB.Unit,TBC.Cus_Address,TBC.Cus_Address2,TBC.Cus_Name_Last,TBC.Cus_Phone,TBC.Cus_Tax_ID,TBS.Shop_Name,TBS.Shop_Address,TBS.Shop_Address2,TBS.Shop_Phone,TBS.Shop_Tax_ID,TBS.Shop_Pic FROM TB_Book_ACC TB Left Join Tb_Customer TBC ON TB.Cus_id=TBC.Cus_ID Left join tb_Shop TBS ON TBS.Shop_ID=TB.Shop_ID Where Number='" & SqlText(Number) & "'")
            End If

            Dim dt1 As DataTable = cmd_excuteTeDataTable()

            Dim report1 As New ReceiptVoucher()
            Dim sql2 As New Telerik.Reporting.SqlDataSource()
            ' An empty Swicht_ConnectionString_Control setting selects Cn_R, and any other value
            ' selects Cn_R2. Either way, the detail query is copied into SelectCommand here,
            ' before Sql is overwritten by the sum query below.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sql2.ConnectionString = Cn_R
                sql2.SelectCommand = Sql
            Else
                sql2.ConnectionString = Cn_R2
                sql2.SelectCommand = Sql
            End If

            ' The payment-method boxes on the report follow the same three Pay_BY values as the
            ' edit form.
            If dt1.Rows(0).Item("Pay_BY").ToString = "เงินสด" Then
                report1.CheckBox1_Cash.Value = True
                report1.CheckBox2_Oln.Value = False
                report1.CheckBox3_CheckBank.Value = False
            ElseIf dt1.Rows(0).Item("Pay_BY").ToString = "เงินโอน" Then
                report1.CheckBox1_Cash.Value = False
                report1.CheckBox2_Oln.Value = True
                report1.CheckBox3_CheckBank.Value = False
            ElseIf dt1.Rows(0).Item("Pay_BY").ToString = "เงินเครดิต" Then
                report1.CheckBox1_Cash.Value = False
                report1.CheckBox2_Oln.Value = False
                report1.CheckBox3_CheckBank.Value = True
            End If

            ' Sets the Thai and English voucher titles and the party label by type. Sql is
            ' replaced with the matching sum query, while the report keeps the detail query
            ' already held by sql2.
            If TypeM = "รายรับ" Then
                report1.Txt_TitleTH.Value = "ใบสำคัญรับ"
                report1.Txt_TitleEN.Value = "RECIEPT VOUCHER"
                report1.Lbl_ReceivedFrom.Value = "รับจาก"
                Sql = String.Format("SELECT SUM(Total_Money_RCV)as Total_Money FROM TB_Book_ACC Where Number='" & SqlText(Number) & "'")
                report1.Lbl_RCV_Pay_Monney.Value = "ผู้รับเงิน"
            ElseIf TypeM = "รายจ่าย" Then
                report1.Txt_TitleTH.Value = "ใบสำคัญจ่าย"
                report1.Txt_TitleEN.Value = "PAYMENT VOUCHER"
                report1.Lbl_ReceivedFrom.Value = "จ่ายให้"
                Sql = String.Format("SELECT SUM(Total_Money_Pay)as Total_Money FROM TB_Book_ACC Where Number='" & SqlText(Number) & "'")
                report1.Lbl_RCV_Pay_Monney.Value = "ผู้รับเงิน"
                ' Only the expense voucher fills the customer name box from dt1.
                report1.Txt_EM_Cus_Name.Value = dt1.Rows(0).Item("Cus_Name_Last").ToString
            End If

            Dim dt2 As DataTable = cmd_excuteTeDataTable()
            Dim MoneyExt As New MoneyExt

            ' An aggregate without GROUP BY returns one row, so Rows(0) exists. The total in words
            ' is wrapped as " ( words )".
            report1.Txt_Total_TH.Value = " ( " & MoneyExt.NumberToThaiWord(dt2.Rows(0).Item("Total_Money")) & " )"
            ' The data source and viewer source are set and refreshed before the modal preview
            ' opens, so the dialog shows the rendered report.
            report1.DataSource = sql2
            .ReportViewer_PrintPreview.ReportSource = report1
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With

    End Sub
    ''' <summary>
    ''' Receipt report for bill Number, always built from the income money columns. The title is
    ''' RECEIPT for status "Receipt" and QUOTATION for "เสนอราคา"; any other status leaves the title
    ''' unchanged.
    ''' </summary>
    Private Sub Print_Preview2()
        Cursor.Current = Cursors.WaitCursor

        With frm_Repot_Print_Preview
            Sql = String.Format("SELECT TB.Number,TB.Number_Print, TB.Username, TB.Approve,TB.Bill_NO,TB.Book_Acc,TB.Book_Number,TB.Remark_Bil, Format( TB.Date_MOln,'dd MMMM yyyy','TH')as Date_MOlnTH,TB.Detail,TB.EM_Pay,TB.EM_RCV, Format( TB.FT_Date,'dd MMMM yyyy','TH')as FT_DateTH, TB.Pay_BY ,TB.M_BankName,TB.M_BookNumber,TB.M_BookName,TB.Qty, TB.Unit,TB.Money_RCV,(TB.Total_Money_RCV)as Total_Money ,TB.Unit,TBC.Cus_Address,TBC.Cus_Address2,TBC.Cus_Name_Last,TBC.Cus_Phone,TBC.Cus_Tax_ID,TBS.Shop_Name,TBS.Shop_Address,TBS.Shop_Address2,TBS.Shop_Phone,TBS.Shop_Tax_ID,TBS.Shop_Pic FROM TB_Book_ACC TB Left Join Tb_Customer TBC ON TB.Cus_id=TBC.Cus_ID Left join tb_Shop TBS ON TBS.Shop_ID=TB.Shop_ID Where Number='" & SqlText(Number) & "'")
            Dim dt1 As DataTable = cmd_excuteTeDataTable()
            Dim report1 As New Receipt()

            ' As in Print_Preview1, SelectCommand takes the detail query before Sql is reassigned
            ' to the sum query.
            Dim sql2 As New Telerik.Reporting.SqlDataSource()
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sql2.ConnectionString = Cn_R
                sql2.SelectCommand = Sql
            Else
                sql2.ConnectionString = Cn_R2
                sql2.SelectCommand = Sql
            End If

            ' Sums Total_Money_RCV whatever TypeM is.
            Sql = String.Format("SELECT SUM(Total_Money_RCV)as Total_Money FROM TB_Book_ACC Where Number='" & SqlText(Number) & "'")
            Dim dt2 As DataTable = cmd_excuteTeDataTable()

            Dim MoneyExt As New MoneyExt
            report1.Txt_Total_TH.Value = " ( " & MoneyExt.NumberToThaiWord(dt2.Rows(0).Item("Total_Money")) & " )"
            If Bil_status = "Receipt" Then
                report1.Txt_TitleTH.Value = "ใบเสร็จรับเงิน"
                report1.Txt_TitleEN.Value = "RECEIPT"
                report1.Lbl_M_RCV.Value = "ผู้รับเงิน"
            ElseIf Bil_status = "เสนอราคา" Then
                report1.Txt_TitleTH.Value = "ใบเสนอราคา"
                report1.Txt_TitleEN.Value = "QUOTATION"
                report1.Lbl_M_RCV.Value = "ผู้เสนอ"
            End If

            report1.DataSource = sql2
            .ReportViewer_PrintPreview.ReportSource = report1
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With

    End Sub

    ''' <summary>
    ''' Builds the 80mm label report. Income and expense share one layout because the expense query
    ''' aliases Money_Pay as Money_RCV and Total_Money_Pay as Total_Money. The optional terms block
    ''' depends on tb_Setting and on whether the customer's Cus_Print_TH_EN is "EN".
    ''' </summary>
    Private Sub Print_Preview_Label80mm()
        Cursor.Current = Cursors.WaitCursor

        ' Cleared first because the terms are appended below; without this, each print would
        ' repeat the previous print's terms.
        Bil_Remark = ""
        With frm_Repot_Print_Preview
            If TypeM = "รายรับ" Then
                Sql = String.Format("SELECT TB.Number,TB.Number_Print, TB.Username, TB.Approve,TB.Bill_NO,TB.Book_Acc,TB.Book_Number,TB.Remark_Bil, Format( TB.Date_MOln,'dd MMMM yyyy','TH')as Date_MOlnTH, Format( TB.Date_MOln,'dd MMMM yyyy','EN')as Date_MOlnEN,TB.Detail,TB.EM_Pay,TB.EM_RCV, Format( TB.FT_Date,'dd MMMM yyyy','TH')as FT_DateTH, TB.Pay_BY ,TB.M_BankName,TB.M_BookNumber,TB.M_BookName,TB.Qty, TB.Unit,TB.Money_RCV,(TB.Total_Money_RCV)as Total_Money ,TB.Unit,TBC.Cus_Address,TBC.Cus_Address2,TBC.Cus_Name_Last,TBC.Cus_Phone,TBC.Cus_Tax_ID,TBS.Shop_Name,TBS.Shop_Address,TBS.Shop_Address2,TBS.Shop_Phone,TBS.Shop_Tax_ID,TBS.Shop_Pic,TBC.Cus_Print_TH_EN,TBS.Shop_NameEN,TBS.Shop_AddressEN,TBS.Shop_Address2EN FROM TB_Book_ACC TB Left Join Tb_Customer TBC ON TB.Cus_id=TBC.Cus_ID Left join tb_Shop TBS ON TBS.Shop_ID=TB.Shop_ID Where Number='" & SqlText(Number) & "'")
            Else
                Sql = String.Format("SELECT TB.Number,TB.Number_Print, TB.Username, TB.Approve,TB.Bill_NO,TB.Book_Acc,TB.Book_Number,TB.Remark_Bil, Format( TB.Date_MOln,'dd MMMM yyyy','TH')as Date_MOlnTH, Format( TB.Date_MOln,'dd MMMM yyyy','EN')as Date_MOlnEN,TB.Detail,TB.EM_Pay,TB.EM_RCV, Format( TB.FT_Date,'dd MMMM yyyy','TH')as FT_DateTH, TB.Pay_BY ,TB.M_BankName,TB.M_BookNumber,TB.M_BookName,TB.Qty, TB.Unit,(TB.Money_Pay)as Money_RCV, (TB.Total_Money_Pay)as Total_Money ,TB.Unit,TBC.Cus_Address,TBC.Cus_Address2,TBC.Cus_Name_Last,TBC.Cus_Phone,TBC.Cus_Tax_ID,TBS.Shop_Name,TBS.Shop_Address,TBS.Shop_Address2,TBS.Shop_Phone,TBS.Shop_Tax_ID,TBS.Shop_Pic,TBC.Cus_Print_TH_EN,TBS.Shop_NameEN,TBS.Shop_AddressEN,TBS.Shop_Address2EN FROM TB_Book_ACC TB Left Join Tb_Customer TBC ON TB.Cus_id=TBC.Cus_ID Left join tb_Shop TBS ON TBS.Shop_ID=TB.Shop_ID Where Number='" & SqlText(Number) & "'")
            End If

            Dim dt1 As DataTable = cmd_excuteTeDataTable()

            Dim report1 As New ReceiptLabel80mm()

            Dim sql2 As New Telerik.Reporting.SqlDataSource()
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sql2.ConnectionString = Cn_R
                sql2.SelectCommand = Sql
            Else
                sql2.ConnectionString = Cn_R2
                sql2.SelectCommand = Sql
            End If

            ' Income: the title and signer label follow Bil_status, then terms are added when
            ' tb_Setting's first row has Pring_Bil_Remark "1".
            If TypeM = "รายรับ" Then
                If Bil_status = "Receipt" Then
                    report1.Lbl_Title_Bil.Value = "ใบเสร็จรับเงิน"
                    report1.Lbl_M_RCV.Value = "ผู้รับเงิน"
                ElseIf Bil_status = "เสนอราคา" Then
                    report1.Lbl_Title_Bil.Value = "ใบเสนอราคา"
                    report1.Lbl_M_RCV.Value = "ผู้เสนอ"
                End If

                ' Only the first tb_Setting row is read, so the table must hold at least one row.
                Sql = "select * from tb_Setting"
                Dim dt4 As DataTable = cmd_excuteTeDataTable()

                If dt4.Rows(0).Item("Pring_Bil_Remark").ToString = "1" Then
                    ' An "EN" customer switches to the English remark table and the English shop
                    ' name, address, date and labels. The English title overrides the Thai one set
                    ' above: QUOTATION for quotations, RECEIPT otherwise.
                    If dt1.Rows(0).Item("Cus_Print_TH_EN").ToString = "EN" Then
                        Sql = String.Format("SELECT * FROM TB_Print_Bil_RemarkEN WHERE Type_Bil='รายรับ'")
                        Dim dt5 As DataTable = cmd_excuteTeDataTable()
                        If dt5.Rows.Count > 0 Then
                            For i = 0 To dt5.Rows.Count - 1
                                ' The terms are numbered lines, each ending in a newline; e.g. two
                                ' rows give "(1) first" and "(2) second".
                                Bil_Remark &= "(" & i + 1 & ") " & dt5.Rows(i).Item("Detail_Print").ToString & vbNewLine
                            Next
                        End If
                        report1.Txt_Shop_Name.Value = dt1.Rows(0).Item("Shop_NameEN").ToString
                        report1.Txt_Shop_Add.Value = dt1.Rows(0).Item("Shop_AddressEN").ToString & " " & dt1.Rows(0).Item("Shop_Address2EN").ToString & " " & dt1.Rows(0).Item("Shop_Phone").ToString & " " & dt1.Rows(0).Item("Shop_Tax_ID").ToString
                        report1.Lbl_Title_Bil.Value = If(Bil_status = "เสนอราคา", "QUOTATION", "RECEIPT")
                        report1.Lbl_Bil_number.Value = "INVOICE NUMBER"
                        report1.Lbl_Date.Value = "DATE"
                        report1.Txt_Date.Value = dt1.Rows(0).Item("Date_MOlnEN").ToString

                        report1.Lbl_Qty.Value = "TOTAL :"
                        report1.Lbl_Total_Price.Value = "TOTAL PRICE:"
                        report1.Lbl_M_RCV.Value = "PAYEE :"
                        report1.Lbl_Remark_Bil.Value = "REMARK :"
                        report1.Lbl_Bil_condition.Value = "TERMS AND CONDITIONS "
                    Else
                        Sql = String.Format("SELECT * FROM TB_Print_Bil_Remark WHERE Type_Bil='รายรับ'")
                        Dim dt5 As DataTable = cmd_excuteTeDataTable()
                        If dt5.Rows.Count > 0 Then
                            For i = 0 To dt5.Rows.Count - 1
                                Bil_Remark &= "(" & i + 1 & ") " & dt5.Rows(i).Item("Detail_Print").ToString & vbNewLine
                            Next
                        End If
                    End If

                    ' The terms caption shows whenever terms are enabled, even if the remark table
                    ' has no rows for this type and the text is empty.
                    report1.Lbl_Bil_condition.Visible = True
                    report1.Txt_Bil_Remark.Value = Bil_Remark
                Else
                    report1.Lbl_Bil_condition.Visible = False
                End If
            Else
                ' Expense bills are always titled as a payment voucher. English customers get the
                ' English terms, but the labels stay Thai, and the customer name is set
                ' explicitly.
                report1.Lbl_Title_Bil.Value = "ใบสำคัญจ่าย"
                report1.Lbl_M_RCV.Value = "ผู้รับเงิน"
                Sql = "select * from tb_Setting"
                Dim dt4 As DataTable = cmd_excuteTeDataTable()

                If dt4.Rows(0).Item("Pring_Bil_Remark").ToString = "1" Then
                    If dt1.Rows(0).Item("Cus_Print_TH_EN").ToString = "EN" Then
                        Sql = String.Format("SELECT * FROM TB_Print_Bil_RemarkEN WHERE Type_Bil='รายจ่าย'")
                        Dim dt5 As DataTable = cmd_excuteTeDataTable()
                        If dt5.Rows.Count > 0 Then
                            For i = 0 To dt5.Rows.Count - 1
                                Bil_Remark &= "(" & i + 1 & ") " & dt5.Rows(i).Item("Detail_Print").ToString & vbNewLine
                            Next
                        End If
                    Else
                        Sql = String.Format("SELECT * FROM TB_Print_Bil_Remark WHERE Type_Bil='รายจ่าย'")
                        Dim dt5 As DataTable = cmd_excuteTeDataTable()
                        If dt5.Rows.Count > 0 Then
                            For i = 0 To dt5.Rows.Count - 1
                                Bil_Remark &= "(" & i + 1 & ") " & dt5.Rows(i).Item("Detail_Print").ToString & vbNewLine
                            Next
                        End If
                    End If

                    report1.Lbl_Bil_condition.Visible = True
                    report1.Txt_Bil_Remark.Value = Bil_Remark
                Else
                    report1.Lbl_Bil_condition.Visible = False
                End If

                ' Fills the customer name box from dt1; only the expense branch does this.
                report1.Txt_EM_Cus_Name.Value = dt1.Rows(0).Item("Cus_Name_Last").ToString

            End If
            ' An empty bill remark hides both the remark label and its text box.
            If dt1.Rows(0).Item("Remark_Bil").ToString <> "" Then
                report1.Lbl_Remark_Bil.Visible = True
                report1.Txt_Remark_Bil.Value = dt1.Rows(0).Item("Remark_Bil").ToString
            Else
                report1.Lbl_Remark_Bil.Visible = False
                report1.Txt_Remark_Bil.Visible = False
            End If

            ' Same data-source, refresh and modal-show order as the other previews.
            report1.DataSource = sql2
            .ReportViewer_PrintPreview.ReportSource = report1
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With

    End Sub

    ''' <summary>
    ''' Edit is enabled only when Chk_10 is "1". Delete needs Chk_11 "1" and is also blocked for
    ''' bills whose status is "สร้างใหม่".
    ''' </summary>
    Private Sub PopupMenu1_Popup(sender As Object, e As EventArgs) Handles PopupMenu1.Popup
        If Chk_10 = "1" Then
            Btn_Edit.Enabled = True
        Else
            Btn_Edit.Enabled = False
        End If

        If Bil_status = "สร้างใหม่" Then
            Btn_Delete.Enabled = False
        Else
            If Chk_11 = "1" Then
                Btn_Delete.Enabled = True
            Else
                Btn_Delete.Enabled = False
            End If
        End If

    End Sub
    ''' <summary>
    ''' The detail-line menu uses the same two flags but no status check.
    ''' </summary>
    Private Sub PopupMenu2_Popup(sender As Object, e As EventArgs) Handles PopupMenu2.Popup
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

End Class
