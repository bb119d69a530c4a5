' Lists house-sale bills for a date range in DataGridView1, filtered by customer search text and
' by salesperson, and offers a reprint and cancel menu for each row. Load sets up the grid and the
' filters. Get_Data_To_GridView1 puts its query in the shared Sql variable, runs it through
' cmd_excuteTeDataTable, fills the rows, paints sales without a receipt red and appends a total
' row. Activated, the search button, Enter in the search box and a focused salesperson change all
' call it. A click in the "..." column stores the bill number in S_Bil_ID, and the reprint and
' cancel handlers read it from there.
Imports DevExpress.XtraEditors

Public Class frm_Home_Sale_List
    ''' <summary>
    ''' Grows by the grid's column count for each row without a receipt, so it only shows whether
    ''' any red row exists, not how many there are.
    ''' </summary>
    Dim Not_Money As Integer
    ''' <summary>
    ''' Bill number of the row last clicked in the "..." column; the reprint and cancel handlers act
    ''' on this value rather than on the current grid selection.
    ''' </summary>
    Dim S_Bil_ID As String
    Dim Cus_name As String
    ''' <summary>
    ''' Starts False, so the first Activated loads the grid; Get_Data_To_GridView1 clears it on
    ''' success and sets it on failure.
    ''' </summary>
    Dim Skip_Reload As Boolean
    Private Sub frm_Home_Sale_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
        End With
        ' The default range is the current month; the query passes both ends through GetdateStart.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)   '---------กำหนดวันแรกของเดึอน-----------
        ' Names are built with the same CONCAT_WS form as the salesperson filter, so a chosen name
        ' compares equal to it; Sql is set just before the call that runs it.
        Sql = "SELECT Distinct CONCAT_WS(' ', FirstName, LastName) AS FullName FROM tb_User_Account WHERE Division='ขาย'
                    OR Division='การตลาด' Order by FullName ASC"
        cmd_excuteComboBoxAndListBox(Combo_EM_Name)
        Combo_EM_Name.Items.Add("ทั้งหมด")
        Combo_EM_Name.Text = "ทั้งหมด"

        ' Replaces the "ทั้งหมด" default with the logged-in user's name, so a user whose combo is
        ' disabled below sees only sales matched to their own name.
        Combo_EM_Name.Text = Frm_main.Lbl_User_Ful_Name.Text
        If M_permiss.Division = "กรรมการบริหาร" Or M_permiss.Division = "ผู้ช่วยกรรมการบริหาร" Then
            Combo_EM_Name.Enabled = True
        Else
            Combo_EM_Name.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Reloads whenever the form regains focus, including after the print preview dialog closes or
    ''' a cancel finishes, but not after a failed load until one succeeds.
    ''' </summary>
    Private Sub frm_Home_Sale_List_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If Skip_Reload Then Exit Sub
        ' Set before loading so that any activation raised while the load runs exits at once
        ' instead of starting a second load.
        Skip_Reload = True

        Get_Data_To_GridView1()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub

    Private Sub Txt_Bil_ID_Search_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Search.KeyPress

        '------กดปุ่มอ่าน --------
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            ' Marks the key as handled so the Enter keystroke is not passed on to the text box.
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Combo_EM_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_EM_Name.SelectedIndexChanged
        ' Setting Text in Load does not hold focus, so it does not start a query on its own.
        If Combo_EM_Name.ContainsFocus = True Then
            Get_Data_To_GridView1()
        End If
    End Sub

    Friend Sub Get_Data_To_GridView1()

        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                ' The two queries differ only in the salesperson filter. Single quotes in the
                ' search text are doubled so it stays inside the LIKE literal. An empty box
                ' matches every customer whose CS_Search is not NULL, and sales with no customer
                ' row drop out because T4 is tested in WHERE.
                If Combo_EM_Name.Text = "ทั้งหมด" Then
                    Sql = String.Format("SELECT  Format(T1.S_Date,'dd MMMM yyyy','TH')as S_DateTH, T1.S_Bil_ID, T1.S_PJ_ID, T1.S_H_ID, T1.S_Date, T1.S_Cus_ID, T1.S_Remark, T1.S_Price_Sale, T1.S_Pu_ID, T2.Pu_ID2, T2.PJ_Name, isnull(T3.Bil_Tax_ID,'')as Bil_Tax_ID, T2.Home_name, T2.Home_Detail, T4.* , T6.FirstName,T6.LastName FROM dbo.TB_Home_Sale AS T1 Left JOIN dbo.TB_Purchase_agreement AS T2 ON T1.S_Pu_ID = T2.Pu_ID LEFT OUTER JOIN dbo.tbl_receipt AS T3 ON T1.S_Bil_ID = isnull(T3.Bil_Tax_SaleID,'') Left join TB_Customer T4 ON T1.S_Cus_ID=T4.CS_ID Left join TB_Reservation T5 ON T2.Re_ID=T5.Re_ID Left join tb_User_Account T6 ON T5.User_EM=T6.Username Where T1.S_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND T4.CS_Search Like '%" & Replace(Txt_Search.Text, "'", "''") & "%' ORDER BY T1.S_Date, T1.S_Bil_ID ASC")
                Else
                    ' The salesperson name is built with CONCAT_WS, as in the combo, so a user with
                    ' a NULL first or last name still matches.
                    Sql = String.Format("SELECT  Format(T1.S_Date,'dd MMMM yyyy','TH')as S_DateTH, T1.S_Bil_ID, T1.S_PJ_ID, T1.S_H_ID, T1.S_Date, T1.S_Cus_ID, T1.S_Remark, T1.S_Price_Sale, T1.S_Pu_ID, T2.Pu_ID2, T2.PJ_Name, isnull(T3.Bil_Tax_ID,'')as Bil_Tax_ID, T2.Home_name, T2.Home_Detail, T4.* , T6.FirstName,T6.LastName FROM dbo.TB_Home_Sale AS T1 Left JOIN dbo.TB_Purchase_agreement AS T2 ON T1.S_Pu_ID = T2.Pu_ID LEFT OUTER JOIN dbo.tbl_receipt AS T3 ON T1.S_Bil_ID = isnull(T3.Bil_Tax_SaleID,'') Left join TB_Customer T4 ON T1.S_Cus_ID=T4.CS_ID Left join TB_Reservation T5 ON T2.Re_ID=T5.Re_ID Left join tb_User_Account T6 ON T5.User_EM=T6.Username Where T1.S_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND T4.CS_Search Like '%" & Replace(Txt_Search.Text, "'", "''") & "%' AND CONCAT_WS(' ', T6.FirstName, T6.LastName)='" & Replace(Combo_EM_Name.Text, "'", "''") & "' ORDER BY T1.S_Date, T1.S_Bil_ID ASC")
                End If

                ' The grid is cleared only after the query returns, so a failing query leaves the
                ' previous rows on screen.
                Dim TB As DataTable = cmd_excuteTeDataTable()
                .Rows.Clear()
                Not_Money = 0
                For i As Integer = 0 To TB.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 30
                    ' Column 0 is never filled here; column 1 holds a 1-based row number, e.g. the
                    ' third result shows 3.
                    .Rows(i).Cells(1).Value = i + 1
                    .Rows(i).Cells(2).Value = TB.Rows(i)("S_DateTH").ToString
                    .Rows(i).Cells(3).Value = TB.Rows(i)("PJ_Name").ToString
                    .Rows(i).Cells(4).Value = TB.Rows(i)("Home_name").ToString
                    .Rows(i).Cells(5).Value = TB.Rows(i)("Home_Detail").ToString
                    .Rows(i).Cells(6).Value = TB.Rows(i)("S_Bil_ID").ToString
                    .Rows(i).Cells(7).Value = TB.Rows(i)("S_Cus_ID").ToString
                    .Rows(i).Cells(8).Value = TB.Rows(i)("CS_Name").ToString
                    .Rows(i).Cells(9).Value = TB.Rows(i)("CS_ad1").ToString & " " & TB.Rows(i)("CS_ad2").ToString & " " & TB.Rows(i)("CS_ad3").ToString & " " & TB.Rows(i)("CS_ad4").ToString & " " & TB.Rows(i)("CS_ad5").ToString & " " & TB.Rows(i)("CS_ad6").ToString & " " & TB.Rows(i)("CS_ad7").ToString & " " & TB.Rows(i)("CS_Post_ID").ToString
                    .Rows(i).Cells(10).Value = TB.Rows(i)("CS_Phone").ToString & " " & TB.Rows(i)("CS_Email").ToString
                    ' CDbl throws on a NULL price, which ends the loop in the Catch and keeps the
                    ' rows added so far.
                    .Rows(i).Cells(11).Value = CDbl(TB.Rows(i)("S_Price_Sale")).ToString("#,##0.00")
                    .Rows(i).Cells(12).Value = TB.Rows(i)("Bil_Tax_ID").ToString
                    .Rows(i).Cells(13).Value = TB.Rows(i)("S_Remark").ToString
                    .Rows(i).Cells(14).Value = TB.Rows(i)("FirstName").ToString & " " & TB.Rows(i)("LastName").ToString
                    ' isnull in the query turns a missing receipt into '', so this test finds
                    ' sales without a receipt and paints every cell of that row red.
                    If TB.Rows(i)("Bil_Tax_ID").ToString = "" Then
                        For C As Integer = 0 To .Columns.Count - 1
                            .Rows(i).Cells(C).Style.ForeColor = Color.Red
                            Not_Money += 1
                        Next

                    End If
                Next
            End With

            '--------นับรายการๆแดง-------
            If Not_Money > 0 Then
                ProgressBar_Red.Visible = True
                Lbl_Red.Visible = True
            Else
                ProgressBar_Red.Visible = False
                Lbl_Red.Visible = False
            End If

            ' Summed before the total row is added, so the total row's own cell is not part of the
            ' sum over column 11.
            Dim Total As Double = Sum_Column_DataGridView(DataGridView1, 11)
            Dim m As String = "###,###,##0.00"

            '------- สร้างเส้นบรรทัด+บรรทัด+หมายเลข แล้วเอามากำหนดในตาราค ให้คำนวนจำนวน ใน  Function Total
            With DataGridView1
                Dim rn As Integer = .Rows.Count
                .Rows.Add()
                .Rows(rn).Height = 25
                ' The total row leaves column 3 unset, which keeps CellContentClick from opening
                ' the menu for it.
                .Rows(rn).Cells(10).Value = "ยอดรวม"
                .Rows(rn).Cells(10).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(rn).Cells(11).Value = Format(Total, m)
                .Rows(rn).Cells(10).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                .Rows(rn).Cells(11).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
            End With
            ' Only a load that reaches this point lets later activations reload again.
            Skip_Reload = False
        Catch ex As Exception
            Skip_Reload = True
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Runs after both success and failure, so the wait cursor is reset either way.
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

        Try
            With DataGridView1
                ' Header clicks have RowIndex -1, so Rows(e.RowIndex) throws and the empty Catch
                ' ignores the click.
                If .Columns.Item(e.ColumnIndex).HeaderText = "..." Then
                    S_Bil_ID = .Rows(e.RowIndex).Cells(6).Value
                    Cus_name = .Rows(e.RowIndex).Cells(8).Value
                    ' VB compares Nothing as equal to "", so rows with no project name and the
                    ' total row do not open the menu.
                    If .Rows(e.RowIndex).Cells(3).Value <> "" Then
                        Dim Pos1 As Point = New Point(MousePosition.X, MousePosition.Y)
                        Me.ContextMenuStrip1.Show(Pos1)
                    End If
                End If
            End With
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

        ' Reset on each opening so the enabled state and the label always follow the current
        ' chk_65 permission.
        Btn_Delete.Enabled = False
        Btn_Delete.Text = "2. ลบ/ยกเลิกใบขายบ้าน(จำกัดสิทธิ์)"
        If M_permiss.HasPermission("chk_65") = True Then
            Btn_Delete.Enabled = True
            Btn_Delete.Text = "2. ลบ/ยกเลิกใบขายบ้าน"
        End If

    End Sub

    Private Sub Btn_Re_Print_Click(sender As Object, e As EventArgs) Handles Btn_Re_Print.Click
        ' Reads the receipt number from the database rather than from the grid, so a receipt
        ' issued since the last load is still found.
        Sql = String.Format("SELECT  T1.S_Bil_ID,isnull(T3.Bil_Tax_ID,'')as Bil_Tax_ID FROM dbo.TB_Home_Sale AS T1 Left JOIN dbo.TB_Purchase_agreement AS T2 ON T1.S_Pu_ID = T2.Pu_ID LEFT OUTER JOIN dbo.tbl_receipt AS T3 ON T1.S_Bil_ID = isnull(T3.Bil_Tax_SaleID,'') Left join TB_Customer T4 ON T1.S_Cus_ID=T4.CS_ID Where T1.S_Bil_ID='" & Replace(S_Bil_ID, "'", "''") & "'")
        Dim TB As DataTable = cmd_excuteTeDataTable()
        Dim Bil_Tax_ID As String = ""

        If TB.Rows.Count > 0 Then
            Bil_Tax_ID = TB.Rows(0)("Bil_Tax_ID").ToString
            If Not Bil_Tax_ID = "" Then
                Cursor.Current = Cursors.WaitCursor
                With frm_Repot_Print_Preview
                    Cursor.Current = Cursors.WaitCursor
                    ' This Sql string is run for TB2 and is also given unchanged to the report's
                    ' SqlDataSource, so Sql must not be reassigned before SelectCommand is set
                    ' below.
                    Sql = String.Format("Select FORMAT(TIV.Bil_Tax_Date,'dd MMMM yyyy','TH')as Bil_DateTH,FORMAT(TIV.Bil_Tax_DateCheck,'dd MMMM yyyy','TH')as DateCheckTH,* from tbl_receipt TIV inner join tb_Shop TSH ON TIV.Bil_Tax_Shop_ID=TSH.Shop_ID inner join tb_Customer TC ON TIV.Bil_Tax_CusID=TC.CS_ID inner join tbl_receipt_detail TIVS ON TIV.Bil_Tax_ID=TIVS.BilS_Tax_ID Where TIV.Bil_Tax_ID='" & Replace(Bil_Tax_ID, "'", "''") & "'")
                    Dim TB2 As DataTable = cmd_excuteTeDataTable()
                    Dim rpt As New Print_Preview_Bil_receipt
                    Dim sqlDataSource1 As New Telerik.Reporting.SqlDataSource()
                    ' An empty connection-switch setting selects Cn_Report; any other value
                    ' selects Cn_Report2.
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        sqlDataSource1.ConnectionString = M_cnreport.Cn_Report
                        sqlDataSource1.SelectCommand = Sql

                    Else
                        sqlDataSource1.ConnectionString = M_cnreport.Cn_Report2
                        sqlDataSource1.SelectCommand = Sql
                    End If
                    Dim Mn As New M_gn.MoneyExt
                    ' The amount in words comes from the first row only; the join repeats the
                    ' receipt's header columns on every detail row, so each row carries the same
                    ' Bil_Tax_PriceSNext_Vat.
                    Dim Total_Net As Double = TB2.Rows(0)("Bil_Tax_PriceSNext_Vat")
                    rpt.Txt_Money_TH.Value = "( " & Mn.NumberToThaiWord(Total_Net) & " )"

                    ' For sale type "เงินสด" the check-date field is left blank.
                    If TB2.Rows(0)("Bil_Tax_Type_Sale").ToString = "เงินสด" Then
                        rpt.Txt_DateCheckTH.Value = ""
                    End If
                    ' A reprint always fills Txt_Mater_Coppy with "สำเนา".
                    rpt.Txt_Mater_Coppy.Value = "สำเนา"
                    rpt.DataSource = sqlDataSource1

                    .ReportViewer_PrintPreview.ReportSource = rpt
                    .ReportViewer_PrintPreview.RefreshReport()
                    ' Modal; when it closes, the form's Activated handler reloads the grid unless
                    ' a failed load left Skip_Reload set.
                    .ShowDialog()
                End With
            Else
                msg_confirm("ใบขายนี้ยังไม่ยังไม่ผ่านการออกใบเสร็จรับเงิน !", "แจ้งเตือน")
            End If
        Else

            msg_confirm("ไม่พบรายการใบขายนี้ !", "แจ้งเตือน")
        End If

    End Sub

    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click

        ' Resolves the stored bill number to its S_H_ID, which Fuc_Cancle_Bil takes; Rows(0)
        ' requires the bill to still exist in TB_Home_Sale.
        Sql = String.Format("SELECT S_H_ID FROM TB_Home_Sale Where S_Bil_ID='" & Replace(S_Bil_ID, "'", "''") & "'")
        Dim TB As DataTable = cmd_excuteTeDataTable()
        Fuc_Cancle_Bil(TB.Rows(0)("S_H_ID").ToString)

    End Sub

End Class
