' Lists purchase agreements in a grid for a date range, a search text and an optional salesperson
' filter, and offers printing, editing and cancelling through a context menu.
' Get_Data_To_GridView1 builds a WHERE clause, passes it through GetSqlQuery, stores the SQL in
' the shared Sql variable and reads the result with cmd_excuteTeDataTable. Every query follows
' that order: assign Sql first, then call the executor. A row click stores Pu_ID and Cus_name in
' fields, which the menu handlers read later. That click must therefore happen before any menu
' action.
Imports System.ComponentModel
Public Class frm_Purchase_Agreement_List
    ''' <summary>
    ''' Set while filling the grid. Only whether it ends above zero is read, to show the red legend.
    ''' </summary>
    Dim Not_Money As Integer
    ''' <summary>
    ''' Contract number of the row whose "..." cell was clicked last. Every context menu handler
    ''' uses it.
    ''' </summary>
    Dim Pu_ID As String
    Dim Cus_name As String
    ''' <summary>
    ''' Set before each automatic load and cleared only when a load succeeds. After a failed load,
    ''' later activations skip reloading instead of raising the error again.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False
    '------------------------------------------------------------------------------------------------------------------------------
    Private Sub frm_Purchase_Agreement_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Columns 0 and 1 stay visible while scrolling sideways.
            .Columns(0).Frozen = True   'ไม่ให้หาย
            .Columns(1).Frozen = True   'ไม่ให้หาย
        End With

        ' The default range is the current calendar month.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)

        ' Distinct full names of users in two divisions. The combo's text is later compared
        ' against FirstName+' '+LastName in the list query.
        Sql = "SELECT Distinct CONCAT_WS(' ', FirstName, LastName) AS FullName FROM tb_User_Account WHERE Division='ขาย'
                    OR Division='การตลาด' Order by FullName ASC"
        cmd_excuteComboBoxAndListBox(Combo_EM_Name)
        ' Added after the names. Choosing it means no salesperson filter.
        Combo_EM_Name.Items.Add("ทั้งหมด")
        Combo_EM_Name.Text = "ทั้งหมด"
        ' Replaces the all-entries default with the logged-in user's name. The first load is
        ' therefore limited to that user's contracts.
        Combo_EM_Name.Text = Frm_main.Lbl_User_Ful_Name.Text

        ' This is a double negative. The combo is enabled when Division equals the first value or
        ' Classified equals the second. Otherwise only the managers' class gets it, and everyone
        ' else is locked to their own name.
        If Not (M_permiss.Division <> "กรรมการบริหาร" AndAlso M_permiss.Classified <> "หัวหน้าควบคุมงาน") Then
            Combo_EM_Name.Enabled = True
        ElseIf M_permiss.Classified = "ผู้จัดการ" Then
            Combo_EM_Name.Enabled = True
        Else
            Combo_EM_Name.Enabled = False

        End If

    End Sub
    '------------------------------------------------------------------------------------------------------------------------------
    Private Sub frm_Purchase_Agreement_List_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Prevents repeated error messages when closing the error dialog activates the form again.
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Call Get_Data_To_GridView1()
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Get_Data_To_GridView1()
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------
    Private Sub Txt_Bil_ID_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Marks the Enter key as handled so it is not processed further, then searches.
            e.Handled = True
            Call Get_Data_To_GridView1()
        End If
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------
    Private Sub Combo_EM_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_EM_Name.SelectedIndexChanged
        ' Selections made in code during Load do not hold focus, so they do not start a query.
        ' Activated does the first load.
        If Combo_EM_Name.ContainsFocus = False Then Exit Sub
        Get_Data_To_GridView1()
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------
    Private Function GetSqlQuery(condition As String) As String
        ' The condition is inserted verbatim after WHERE, so callers must escape any quotes
        ' themselves. Contracts without a receipt keep their row, and Bil_Tax_ID becomes an empty
        ' string. The salesperson comes from the reservation linked to the contract.
        Dim sqlQuery As String = String.Format("
        SELECT 
	        Format(pu.Pu_date,'dd MMMM yy','TH')as Pu_DateTH, 
	        pu.*, 
	        cs.* , 
	        isnull(rc.Bil_Tax_ID,'')as Bil_Tax_ID, 
	        us.FirstName,us.LastName 
        FROM TB_Purchase_agreement pu 
        inner join TB_Customer cs ON pu.Cus_ID=cs.CS_ID 
        Left join tbl_receipt rc ON pu.Pu_ID=rc.Bil_Tax_SaleID 
        Left join TB_Reservation pe ON pu.Re_ID=pe.Re_ID 
        Left join tb_User_Account us ON pe.User_EM=us.Username
        WHERE {0}
        ", condition)
        Return sqlQuery
    End Function
    '------------------------------------------------------------------------------------------------------------------------------
    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                Dim search As String = CleanTextinput(Txt_Search.Text)
                ' Both dates go through GetdateStart. Matching the search text against contract
                ' number, customer name or phone narrows the result.
                Dim condition As String = "pu.Pu_date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND
            (pu.Pu_ID LIKE '%" & search & "%' OR 
            CS_Name LIKE '%" & search & "%' OR 
            CS_Phone LIKE '%" & search & "%')"
                If Combo_EM_Name.Text <> "ทั้งหมด" Then
                    ' Quotes are doubled so a name such as O'Neil stays inside the literal.
                    condition += " AND (FirstName+' '+LastName) = '" & Combo_EM_Name.Text.Replace("'", "''") & "'"
                End If
                Dim sqlQuery As String = GetSqlQuery(condition)

                Sql = sqlQuery

                Dim dt As DataTable = cmd_excuteTeDataTable()
                ' Row index i in the grid matches row i of the result because the grid is emptied
                ' first.
                .Rows.Clear()
                Not_Money = 0
                For i As Integer = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 30
                    ' A 1-based running number. Cell 0 is left unfilled.
                    .Rows(i).Cells(1).Value = i + 1
                    .Rows(i).Cells(2).Value = dt.Rows(i).Item("Pu_DateTH").ToString
                    .Rows(i).Cells(3).Value = dt.Rows(i).Item("PJ_Name").ToString
                    .Rows(i).Cells(4).Value = dt.Rows(i).Item("Home_name").ToString
                    .Rows(i).Cells(5).Value = dt.Rows(i).Item("Home_Detail").ToString
                    .Rows(i).Cells(6).Value = dt.Rows(i).Item("Pu_ID").ToString
                    .Rows(i).Cells(7).Value = dt.Rows(i).Item("Cus_ID").ToString
                    .Rows(i).Cells(8).Value = dt.Rows(i).Item("CS_Name").ToString

                    ' Joins address parts 1 to 7 and the postcode with single spaces. Empty parts
                    ' still leave their spaces.
                    Dim address As String = dt.Rows(i).Item("CS_ad1").ToString() & " " & dt.Rows(i).Item("CS_ad2").ToString() & " " & dt.Rows(i).Item("CS_ad3").ToString() & " " & dt.Rows(i).Item("CS_ad4").ToString() & " " & dt.Rows(i).Item("CS_ad5").ToString() & " " & dt.Rows(i).Item("CS_ad6").ToString() & " " & dt.Rows(i).Item("CS_ad7").ToString() & " " & dt.Rows(i).Item("CS_Post_ID").ToString()

                    .Rows(i).Cells(9).Value = address

                    Dim Contace As String = dt.Rows(i).Item("CS_Phone").ToString & " " & dt.Rows(i).Item("CS_Email").ToString
                    .Rows(i).Cells(10).Value = Contace

                    ' A null deposit is shown as zero.
                    .Rows(i).Cells(11).Value = If(IsDBNull(dt.Rows(i).Item("Pu_H_Deposit")), 0, CDbl(dt.Rows(i).Item("Pu_H_Deposit"))).ToString("#,##0.00")

                    .Rows(i).Cells(12).Value = dt.Rows(i).Item("Bil_Tax_ID").ToString()
                    .Rows(i).Cells(13).Value = dt.Rows(i).Item("Pu_Remark").ToString()

                    Dim FullName As String = dt.Rows(i).Item("FirstName").ToString & " " & dt.Rows(i).Item("LastName").ToString
                    .Rows(i).Cells(14).Value = FullName

                    ' A missing receipt turns the whole row red. Not_Money grows once per column,
                    ' so its size is a cell count, not a row count.
                    If dt.Rows(i).Item("Bil_Tax_ID").ToString = "" Then
                        For c As Integer = 0 To .Columns.Count - 1
                            .Rows(i).Cells(c).Style.ForeColor = Color.Red
                            Not_Money += 1
                        Next
                    End If

                    ' Applied after the red pass, so the contract number cell is always blue.
                    .Rows(i).Cells(6).Style.ForeColor = Color.Blue
                Next
                If Not_Money > 0 Then
                    ProgressBar_Red.Visible = True
                    Lbl_Red.Visible = True
                Else
                    ProgressBar_Red.Visible = False
                    Lbl_Red.Visible = False
                End If
            End With

            ' Summed before the totals row exists, so that row is not counted. Deposits of
            ' 1,000.00 and 2,500.50 give 3,500.50.
            Dim sumH_Deposit As Double = Sum_Column_DataGridView(DataGridView1, 11)
            Dim sDisplayFormat As String = "###,###,##0.00"
            With DataGridView1
                ' The current row count is the index of the row added next.
                Dim count As Integer = .Rows.Count
                .Rows.Add()
                .Rows(count).Height = 25
                .Rows(count).Cells(10).Value = "ยอดรวม"
                .Rows(count).Cells(10).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(count).Cells(11).Value = Format(sumH_Deposit, sDisplayFormat)
                For x As Integer = 0 To .Columns.Count - 1
                    .Rows(count).Cells(x).Style.BackColor = Color.LightGray
                Next
            End With
            ' Reached only on success. It re-arms the Activated reload.
            LoadErrorShown = False
        Catch ex As Exception
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Outside the Try, so the cursor is restored after an error too.
        Cursor.Current = Cursors.Default
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try
            With DataGridView1
                ' Only the column headed "..." reacts. Clicks elsewhere, or on the header row, do
                ' nothing: the empty Catch absorbs the bad index.
                If .Columns(e.ColumnIndex).HeaderText = "..." Then

                    Pu_ID = .Rows(e.RowIndex).Cells(6).Value
                    Cus_name = .Rows(e.RowIndex).Cells(8).Value

                    ' The totals row has no contract number. In VB a Nothing value equals "", so
                    ' no menu opens for that row.
                    If .Rows(e.RowIndex).Cells(6).Value <> "" Then
                        Dim loc As Point = New Point(MousePosition.X, MousePosition.Y)
                        Me.ContextMenuStrip1.Show(loc)
                    End If
                End If
            End With
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Both actions start disabled and labelled as restricted. The steps below can only loosen
        ' this, except the final closed-sale check.
        Btn_Open_Edit.Enabled = False
        Btn_Delete.Enabled = False
        Btn_Open_Edit.Text = "2. แก้ไขใบสัญญา(จำกัดสิทธิ์)"
        Btn_Delete.Text = "3. ลบ/ยกเลิกใบสัญญา(จำกัดสิทธิ์)"
        ' Finds the house, reservation and sale bill linked to the selected contract. Only
        ' S_Bil_ID is read afterwards.
        Sql = "
        select 
	        TH.H_ID, TH.H_Status, 
	        isnull(TRe.Re_ID,'')as Re_ID,  
	        isnull(TP.Pu_ID,'')as Pu_ID ,  
	        isnull(THS.S_Bil_ID,'')as S_Bil_ID 
        from TB_Home TH 
        Left join TB_Reservation TRe ON TH.H_ID=TRe.Home_ID 
        Left join TB_Purchase_agreement TP ON TH.H_ID=TP.Home_ID 
        Left join TB_Home_Sale THS ON TP.Pu_ID=THS.S_Pu_ID
        where TP.Pu_ID='" & Replace(Pu_ID, "'", "''") & "'"
        Dim FS_Data As DataTable = cmd_excuteTeDataTable()
        ' Edit rights are granted by one permission key and delete rights by the other,
        ' independently.
        If M_permiss.HasPermission("chk_64") Then
            Btn_Open_Edit.Enabled = True
            Btn_Open_Edit.Text = "2. แก้ไขใบสัญญา"
        End If
        If M_permiss.HasPermission("chk_65") Then
            Btn_Delete.Enabled = True
            Btn_Delete.Text = "3. ลบ/ยกเลิกใบสัญญา"
        End If

        ' Runs last, so an existing sale bill disables both actions even for users with
        ' permission.
        If Not String.IsNullOrEmpty(FS_Data.Rows(0)("S_Bil_ID").ToString()) Then
            Btn_Open_Edit.Enabled = False
            Btn_Delete.Enabled = False
            Btn_Open_Edit.Text = "2. แก้ไขใบสัญญา(ปิดการขายแล้ว)"
            Btn_Delete.Text = "3. ลบ/ยกเลิกใบสัญญา(ปิดการขายแล้ว)"
        End If
    End Sub

    Private Sub Btn_Pu_Print1_1_Click(sender As Object, e As EventArgs) Handles Btn_Pu_Print1_1.Click
        Fuc_Prin_Pu(Pu_ID)
    End Sub

    Private Sub Btn_Pu_Print1_2_Click(sender As Object, e As EventArgs) Handles Btn_Pu_Print1_2.Click
        ' Loads the contract with its customer, house, shop and reservation to prefill the bank
        ' print form.
        Sql = $"SELECT T1.* , T2.*  FROM  dbo.TB_Purchase_agreement AS T1 INNER JOIN dbo.TB_Customer AS T2 ON T1.Cus_ID = T2.CS_ID INNER JOIN dbo.TB_Home AS T3 ON T1.Home_ID = T3.H_ID LEFT OUTER JOIN dbo.tb_Shop AS T4 ON T1.Shop_ID = T4.Shop_ID Left join TB_Reservation T5 ON T1.Re_ID=T5.Re_ID Where T1.Pu_ID='{Replace(Pu_ID, "'", "''")}'"
        Dim FAtData As DataTable = cmd_excuteTeDataTable()
        With frm_Print_Pu_to_Bank
            ' Pu_Date goes in as text and is converted to a date when assigned to Value.
            .DateTimePicker1.Value = FAtData.Rows(0)("Pu_Date").ToString
            .Txt_Bil_ID.Text = FAtData.Rows(0)("Pu_ID").ToString
            ' The contract number is fixed for this printout.
            .Txt_Bil_ID.Enabled = False
            .Txt_Cus_ID.Text = FAtData.Rows(0)("Cus_ID").ToString
            .Txt_Cus_Name.Text = FAtData.Rows(0)("CS_Name").ToString
            .Txt_Cus_add.Text = FAtData.Rows(0)("CS_ad1").ToString() & " " & FAtData.Rows(0)("CS_ad2").ToString() & " " & FAtData.Rows(0)("CS_ad3").ToString() & " " & FAtData.Rows(0)("CS_ad4").ToString() & " " & FAtData.Rows(0)("CS_ad5").ToString() & " " & FAtData.Rows(0)("CS_ad6").ToString() & " " & FAtData.Rows(0)("CS_ad7").ToString() & " " & FAtData.Rows(0)("CS_Post_ID").ToString()
            .Txt_Re_ID.Text = FAtData.Rows(0)("Re_ID").ToString
            .Txt_H_Price.Text = CDbl(FAtData.Rows(0)("Pu_H_Price")).ToString("#,##0.00")
            ' The amount to print starts at zero for the user to enter.
            .Txt_H_Price_Print.Text = "0.00"
            ' Modal: the list waits until the print form closes.
            .ShowDialog()
        End With
    End Sub

    Private Sub Btn_Open_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Open_Edit.Click
        Cursor.Current = Cursors.WaitCursor
        ' The wait cursor is shown while the edit screen is prepared.
        Call Fuc_Open_Edit_Pu(Pu_ID)
    End Sub

    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click

        ' The cancellation routine works by house, so the contract's Home_ID is looked up first.
        Sql = $"SELECT Home_ID FROM TB_Purchase_agreement Where Pu_ID='{Replace(Pu_ID, "'", "''")}'"
        Dim FA_Data As DataTable = cmd_excuteTeDataTable()
        Call Fuc_Cancle_Bil(FA_Data.Rows(0)("Home_ID").ToString)

    End Sub
End Class
