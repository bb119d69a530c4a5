''' <summary>
''' Lists houses with their project names and summed budget totals, filters them by project and
''' free-text search, and, when the form's title is the house-inspection caption, copies the clicked
''' house's details into frm_Home_inspection. Load fills the project dropdown and styles the grid.
''' Changing the dropdown, pressing reset, or releasing any key in the search box reruns
''' Get_Data_To_GridView1, which rebuilds the WHERE clause and refills the grid. The form's Text
''' decides both whether the price column shows and what a cell click does. Each query is placed in
''' the shared Sql field just before its helper call.
''' </summary>
Public Class frm_Home_Select

    Private Sub frm_Home_Select_Load(sender As Object, e As EventArgs) Handles Me.Load
        Cursor.Current = Cursors.WaitCursor
        Me.Icon = My.Resources.Home_icon
        '-----------------------ComboBox-----------------------
        Sql = "select Distinct PJ_Name from TB_Project Order by PJ_Name ASC"
        ' Distinct project names are loaded first and the catch-all entry is appended after them,
        ' so it sits last in the list; making it the text means no project filter applies at
        ' first.
        cmd_excuteComboBoxAndListBox(Txt_Project_Name)
        Txt_Project_Name.Items.Add("ทั้งหมด")
        Txt_Project_Name.Text = "ทั้งหมด"
        '------------------------------------------------------
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .Columns(0).Width = 50
            ' Column 5 holds the summed budget price and is shown only under the copy-materials
            ' caption.
            If Me.Text = "เลือกชื่อบ้านเพื่อคัดลอกรายชื่อวัสดุ" Then
                .Columns(5).Visible = True
            Else
                .Columns(5).Visible = False
            End If
        End With
    End Sub
    Private Sub Txt_Project_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Project_Name.SelectedIndexChanged
        Get_Data_To_GridView1()
    End Sub
    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        Txt_Project_Name.Text = "ทั้งหมด"
        txt_Search.Text = ""
        Get_Data_To_GridView1()
    End Sub
    Private Sub txt_Search_KeyUp(sender As Object, e As KeyEventArgs) Handles txt_Search.KeyUp
        Get_Data_To_GridView1()
    End Sub
    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor

            ' สร้างรายการ Where ด้วย List
            Dim whereConditions As New List(Of String)

            ' เพิ่มเงื่อนไขตามข้อมูลที่เลือก
            If Not String.IsNullOrEmpty(txt_Search.Text) Then
                ' Single quotes are doubled, and the term may match anywhere in either field;
                ' typing A gives (H_Name LIKE '%A%' OR H_Detail LIKE '%A%').
                whereConditions.Add("(H_Name LIKE '%" & txt_Search.Text.Replace("'", "''") & "%' OR H_Detail LIKE '%" & txt_Search.Text.Replace("'", "''") & "%')")
            End If

            ' An empty box or the catch-all entry adds no project condition.
            If Not String.IsNullOrEmpty(Txt_Project_Name.Text) AndAlso Not Txt_Project_Name.Text = "ทั้งหมด" Then
                whereConditions.Add("H.PJ_Name = '" & Txt_Project_Name.Text.Replace("'", "''") & "'")
            End If

            ' ใส่เงื่อนไขทั้งหมดลงใน SQL
            Dim whereClause As String = ""
            ' With no conditions the query has no WHERE at all; with both, AND requires a row to
            ' match the search and the project.
            If whereConditions.Count > 0 Then
                whereClause = "WHERE " & String.Join(" AND ", whereConditions)
            End If

            ' SQL Query
            Sql = $"WITH Price_Cost AS (
                    SELECT H_ID, SUM(HS_P_T_Price) AS HS_P_T_Price 
                    FROM tbl_home_budget 
                    GROUP BY H_ID
                   ),
                    THome AS (
                    SELECT Pj.PJ_Name, H_ID, H_Name, H_Detail 
                    FROM TB_Home TH 
                    INNER JOIN TB_Project PJ ON TH.PJ_ID = Pj.PJ_ID 
                    )
                    SELECT H.*, ISNULL(C.HS_P_T_Price, 0) AS HS_P_T_Price 
                    FROM THome H 
                    LEFT JOIN Price_Cost C ON H.H_ID = C.H_ID 
                    {whereClause} ORDER BY H_ID ASC"

            ' The query sums budget prices per house and left-joins them, so a house with no
            ' budget rows still appears, with ISNULL giving it 0, ordered by H_ID.
            Dim dt_GridView As DataTable = cmd_excuteTeDataTable()

            With DataGridView1
                ' The grid is cleared and fully rebuilt on every call, including each keystroke in
                ' the search box.
                .Rows.Clear()

                For n = 0 To dt_GridView.Rows.Count - 1
                    .Rows.Add()
                    .Rows(n).Height = 25
                    ' Column 0 is a 1-based running number, not the ID; the ID goes to column 2,
                    ' which the click handler reads.
                    .Rows(n).Cells(0).Value = n + 1
                    .Rows(n).Cells(1).Value = dt_GridView.Rows(n)!PJ_Name.ToString
                    .Rows(n).Cells(2).Value = dt_GridView.Rows(n)!H_ID.ToString
                    .Rows(n).Cells(3).Value = dt_GridView.Rows(n)!H_Name.ToString
                    .Rows(n).Cells(4).Value = dt_GridView.Rows(n)!H_Detail.ToString
                    ' A total of 1234.5 displays as 1,234.50.
                    .Rows(n).Cells(5).Value = CDbl(dt_GridView.Rows(n)!HS_P_T_Price).ToString("#,##0.00")
                Next n

            End With
        Catch ex As Exception
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Sitting after the Try block, this restores the cursor whether the load succeeded or
        ' failed.
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        ' Clicks on the header row arrive with RowIndex -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub

        Dim StrID As String = DataGridView1.Rows(e.RowIndex).Cells(2).Value

        If Me.Text = "เลือกชื่อบ้านเพื่อสร้างใบตรวจสอบบ้าน" Then
            ' Only the column headed with the select caption starts the transfer; clicks on other
            ' cells do nothing.
            If DataGridView1.Columns(e.ColumnIndex).HeaderText = "เลือกรายการ" Then
                With frm_Home_inspection
                    Sql = String.Format("select Th.* , Tpj.PJ_Name from TB_Home Th INNER JOIN TB_Project Tpj ON Th.PJ_ID=Tpj.PJ_ID " &
                                        "Where Th.H_ID='" & StrID.Replace("'", "''") & "'")
                    Dim dt As DataTable = cmd_excuteTeDataTable()
                    .Lbl_Home_ID.Text = dt.Rows(0)!H_ID.ToString
                    .txt_HomeName.Text = dt.Rows(0)!H_Name.ToString & "  " & dt.Rows(0)!H_Detail.ToString
                    ' The seven address parts are joined by single spaces, so empty parts leave
                    ' extra spaces behind.
                    .txt_HomeAdd.Text = dt.Rows(0)!H_ad1.ToString & " " & dt.Rows(0)!H_ad2.ToString & " " &
                                                        dt.Rows(0)!H_ad3.ToString & " " & dt.Rows(0)!H_ad4.ToString & " " &
                                                        dt.Rows(0)!H_ad5.ToString & " " & dt.Rows(0)!H_ad6.ToString & " " &
                                                        dt.Rows(0)!H_ad7.ToString
                    .txt_ProjectName.Text = dt.Rows(0)!PJ_Name.ToString

                End With
                ' The selector closes once the inspection form's fields are filled.
                Me.Close()
            End If
        End If

    End Sub
End Class
