Public Class frm_customer_select
    ''' <summary>
    ''' Load sets fonts, row selection by cell and fixed widths for the first two columns (row
    ''' number and ID), then runs the search once. With the search box still empty, the pattern
    ''' becomes '%%', so up to 50 customers are listed as soon as the window opens.
    ''' </summary>
    Private Sub frm_customer_select_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .Columns(0).Width = 50
            .Columns(1).Width = 100
        End With
        Call Get_Data_To_GridView1()
    End Sub
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Enter in the search box runs the same query as the Search button; setting Handled keeps
        ' the Return character from being processed further by the box.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            e.Handled = True
            Call Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open.Click
        ' The add form is cleared before it is shown modally; this grid is not reloaded
        ' afterwards, so a newly added customer appears only after the next search.
        With frm_customer_ad
            .Clear_TextBox()
            .ShowDialog()
        End With
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Get_Data_To_GridView1()
    End Sub
    ''' <summary>
    ''' Friend so that other forms can refresh this list.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        Cursor.Current = Cursors.WaitCursor
        With DataGridView1
            ' The query goes into the shared Sql variable, which cmd_excuteTeDataTable reads on
            ' the next line, so the order matters. Doubling quotes keeps input such as O'Neil
            ' inside the literal as 'O''Neil'. TOP(50) caps the result, so matches past the
            ' fiftieth are not listed.
            Sql = String.Format("select TOP(50) * from TB_Customer where CS_Search like '%{0}%'", Txt_Search.Text.Replace("'", "''"))
            Dim DT As DataTable = cmd_excuteTeDataTable()
            ' Rows are cleared before refilling, so the index i of each added row lines up with DT
            ' row i.
            .Rows.Clear()
            For i As Integer = 0 To DT.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 25
                ' Column 0 shows a 1-based position; for example, the third result shows 3. Column
                ' 1 holds the CS_ID that the cell-click handler reads back.
                .Rows(i).Cells(0).Value = i + 1
                .Rows(i).Cells(1).Value = DT.Rows(i)("CS_ID").ToString
                .Rows(i).Cells(2).Value = DT.Rows(i)("CS_Name").ToString
                ' Address parts ad1 to ad7 and the postcode are joined with single spaces, so an
                ' empty part leaves a double space.
                .Rows(i).Cells(3).Value = DT.Rows(i)("CS_ad1").ToString & " " & DT.Rows(i)("CS_ad2").ToString & " " & DT.Rows(i)("CS_ad3").ToString & " " & DT.Rows(i)("CS_ad4").ToString & " " & DT.Rows(i)("CS_ad5").ToString & " " & DT.Rows(i)("CS_ad6").ToString & " " & DT.Rows(i)("CS_ad7").ToString & " " & DT.Rows(i)("CS_Post_ID").ToString
                .Rows(i).Cells(4).Value = DT.Rows(i)("CS_Phone").ToString & " " & DT.Rows(i)("CS_Email").ToString
            Next
        End With
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try
            With DataGridView1
                ' Only clicks in the column with this header text pick a customer; clicks
                ' elsewhere do nothing.
                If .Columns(e.ColumnIndex).HeaderText = "เลือก" Then
                    ' The customer is re-read by the ID in column 1. If no row comes back,
                    ' DT.Rows(0) throws, the Catch reports it and the window stays open.
                    Sql = "select * from TB_Customer Where CS_ID='" & Replace(CStr(.Rows(e.RowIndex).Cells(1).Value), "'", "''") & "'"
                    Dim DT As DataTable = cmd_excuteTeDataTable()
                    ' The window title decides which form receives the picked customer. A title
                    ' matching none of the four branches fills no form, but the window still
                    ' closes.
                    If Me.Text = "เลือกรายชื่อลูกค้าจอง" Then
                        With frm_Reservation_ad
                            .Txt_Cus_ID.Text = DT.Rows(0)("CS_ID").ToString
                            .Txt_Cus_Name.Text = DT.Rows(0)("CS_Name").ToString
                            .Txt_Cus_add.Text = DT.Rows(0)("CS_ad1").ToString & " " & DT.Rows(0)("CS_ad2").ToString & " " & DT.Rows(0)("CS_ad3").ToString & " " & DT.Rows(0)("CS_ad4").ToString & " " & DT.Rows(0)("CS_ad5").ToString & " " & DT.Rows(0)("CS_ad6").ToString & " " & DT.Rows(0)("CS_ad7").ToString & " " & DT.Rows(0)("CS_Post_ID").ToString
                        End With
                    ElseIf Me.Text = "เลือกรายชื่อลูกค้าออกใบเสร็จรับเงิน" Then
                        With frm_receipt_create
                            .Txt_Cus_ID.Text = DT.Rows(0)("CS_ID").ToString
                            .Txt_CusName.Text = DT.Rows(0)("CS_Name").ToString
                            .Txt_CusAdd.Text = DT.Rows(0)("CS_ad1").ToString & " " & DT.Rows(0)("CS_ad2").ToString & " " & DT.Rows(0)("CS_ad3").ToString & " " & DT.Rows(0)("CS_ad4").ToString & " " & DT.Rows(0)("CS_ad5").ToString & " " & DT.Rows(0)("CS_ad6").ToString & " " & DT.Rows(0)("CS_ad7").ToString & " " & DT.Rows(0)("CS_Post_ID").ToString
                        End With
                    ElseIf Me.Text = "เลือกรายชื่อลูกค้าใบชำระงวด" Then
                        With frm_instalment_NumOfpay
                            ' This lookup matches on CS_ID, so only houses of the picked
                            ' customer are listed.
                            Sql = "SELECT Distinct T5.H_Name " &
                            " FROM TB_Purchase_agreement T1 inner join TB_Customer T2 ON T1.Cus_ID=T2.CS_ID inner join TB_Purchase_numofpay T3 ON T1.Pu_ID=T3.Pu_ID " &
                            "Left join tbl_receipt T4 ON (T3.Pu_ID+'-'+ T3.Num_of_Pay)=T4.Bil_Tax_SaleID inner join TB_Home T5 ON T1.Home_ID=T5.H_ID " &
                            "Where T2.CS_ID='" & DT.Rows(0)("CS_ID").ToString.Replace("'", "''") & "' ORDER BY T5.H_Name ASC"
                            ' The combo box is filled from the Sql just assigned. The all-houses
                            ' entry is added afterwards, so it is last in the list, and it is then
                            ' made the current choice.
                            cmd_excuteComboBoxAndListBox(.Combo_Home_Name)
                            .Combo_Home_Name.Items.Add("ทั้งหมด")
                            .Combo_Home_Name.Text = "ทั้งหมด"
                            .Txt_Cus_Name.Text = DT.Rows(0)("CS_Name").ToString
                            ' The instalment form reloads its own grid only after its name and
                            ' house filter have been set.
                            .Get_Data_To_GridView1()
                        End With
                    ElseIf Me.Text = "เลือกรายชื่อลูกค้าสำหรับแจ้งซ่อม" Then
                        With frm_Bil_infrom_ad
                            .Txt_Cus_ID.Text = DT.Rows(0)("CS_ID").ToString
                            .Txt_Cus_Name.Text = DT.Rows(0)("CS_Name").ToString
                            .Txt_Cus_add.Text = DT.Rows(0)("CS_ad1").ToString & " " & DT.Rows(0)("CS_ad2").ToString & " " & DT.Rows(0)("CS_ad3").ToString & " " & DT.Rows(0)("CS_ad4").ToString & " " & DT.Rows(0)("CS_ad5").ToString & " " & DT.Rows(0)("CS_ad6").ToString & " " & DT.Rows(0)("CS_ad7").ToString & " " & DT.Rows(0)("CS_Post_ID").ToString
                        End With
                    End If
                    ' The window closes only after the target form has been filled. An exception
                    ' above jumps to the Catch and skips this line.
                    Me.Close()
                End If
            End With
        Catch ex As Exception
            ' A click on a header gives an index of -1, which makes the row lookup throw. This
            ' check hides such errors and shows a message only for real cells.
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
