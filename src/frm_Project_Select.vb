''' <summary>
''' A project picker: on load it fills a name filter from the distinct PJ_FM_Name values in
''' TB_Project, then lists matching projects in DataGridView1 with a button column on each row.
''' Get_Data_To_GridView1 rebuilds the grid's columns, builds a WHERE clause from txt_Search and the
''' filter, passes it through GetSqlQuery to M_cd, and copies the returned rows into the grid. Both
''' the search button and the load event refresh through it. Clicking a row's button copies that
''' project's ID and name into frm_Home_ad's text boxes and closes this form.
''' </summary>
Public Class frm_Project_Select
    Private Sub frm_Project_Select_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = My.Resources.Home_icon

        Txt_Floman_Name.Items.Clear()

        Cursor.Current = Cursors.WaitCursor
        M_cd.Sql = "select Distinct PJ_FM_Name from TB_Project Order by PJ_FM_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Floman_Name)

        ' The catch-all entry is added after the database names, so it is listed last, and it is
        ' selected by default; Get_Data_To_GridView1 skips the PJ_FM_Name filter while it is the
        ' selected text.
        Txt_Floman_Name.Items.Add("ทั้งหมด")
        Txt_Floman_Name.Text = "ทั้งหมด"

        ' Runs after the filter text is set, so the first listing is unfiltered by project owner.
        Call Get_Data_To_GridView1()
    End Sub


    ' ปุ่มค้นหา
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        '  ค้นหาข้อมูล
        Call Get_Data_To_GridView1()
    End Sub

    Private Function GetSqlQuery(condition As String) As String

        ' The condition is inserted verbatim after WHERE, so callers must double any quotes
        ' themselves. Of these columns, the grid reads only PJ_ID, PJ_Name, PJ_Add, PJ_Money1 and
        ' PJ_FM_Name.
        Dim sql = $"
        SELECT 
	        PJ_ID, PJ_Name, PJ_Add, 
	        PJ_FM_Name, PJ_FM_Add, 
	        PJ_FM_PS, PJ_FM_Phone, PJ_FM_Email, 
	        PJ_BookID, 
	        FORMAT(PJ_Date_Start,'dd MMM yy','TH')AS PJ_Date_StartTH, 
	        FORMAT(PJ_Date_End,'dd MMM yy','TH')AS PJ_Date_EndTH,
	        PJ_Money1, PJ_Money2, PJ_Remark, 
	        PJ_Category, PJ_Status, PJ_Date_Success
        FROM TB_Project
        WHERE {condition}
        "
        Return sql
    End Function

    Friend Sub Get_Data_To_GridView1()
        Cursor.Current = Cursors.WaitCursor

        With DataGridView1
            ' Setting ColumnCount to 6 drops the button column added by the previous call, so
            ' every refresh ends with exactly seven columns: six text columns and one button
            ' column.
            .ColumnCount = 6

            .Columns(0).Name = "ลำดับ"
            .Columns(1).Name = "รหัสโครงการ"
            .Columns(2).Name = "ชื่อโครงการ"
            .Columns(3).Name = "ที่อยู่โครงการ"
            .Columns(4).Name = "มูลค่าสัญญา"
            .Columns(5).Name = "ผู้ดูแลโครงการ"

            .AllowUserToResizeColumns = True
            .AllowUserToResizeRows = False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = True
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(5).DefaultCellStyle.WrapMode = DataGridViewTriState.True

            .Columns(0).Width = 50
            .Columns(1).Width = 170
            .Columns(2).Width = 140
            .Columns(3).Width = 200
            .Columns(4).Width = 140
            .Columns(5).Width = 140

            .Columns(0).ReadOnly = True
            .Columns(1).ReadOnly = True
            .Columns(2).ReadOnly = True
            .Columns(3).ReadOnly = True
            .Columns(4).ReadOnly = True
            .Columns(5).ReadOnly = True

            Dim btnApprove As New DataGridViewButtonColumn()
            btnApprove.Text = "เลือก"
            btnApprove.HeaderText = "เลือกรายการ"
            btnApprove.UseColumnTextForButtonValue = True
            btnApprove.FlatStyle = FlatStyle.Flat
            btnApprove.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            btnApprove.DefaultCellStyle.ForeColor = Color.Blue
            btnApprove.Width = 100
            .Columns.Add(btnApprove)
        End With

        ' เตรียมค่า
        Dim SearchText As String = M_gn.CleanTextinput(txt_Search.Text).Replace("'", "''")

        ' The search text is matched as a substring of any of the three columns. An empty search
        ' gives '%%', which matches every row whose columns are not NULL. Doubling quotes turns
        ' O'Neil into O''Neil.
        Dim condition As String = $" 
                    (PJ_ID LIKE '%{SearchText}%' OR 
                    PJ_Name LIKE '%{SearchText}%' OR 
                    PJ_Add LIKE '%{SearchText}%')"

        If Txt_Floman_Name.Text <> "ทั้งหมด" Then
            ' This is ANDed onto the parenthesised OR group, so it narrows the text match rather
            ' than widening it.
            condition &= $" AND PJ_FM_Name = '{Txt_Floman_Name.Text.Replace("'", "''")}'"
        End If

        M_cd.Sql = GetSqlQuery(condition)

        Dim dt As DataTable = DirectCast(M_cd.cmd_excuteTeDataTable(), DataTable)

        With DataGridView1
            ' The grid is filled row by row, so its old rows are cleared first. Otherwise indexing
            ' by i would address stale rows.
            .Rows.Clear()

            For i As Integer = 0 To dt.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 28
                ' Row numbers are 1-based display counters, not database values.
                .Rows(i).Cells(0).Value = i + 1
                .Rows(i).Cells(1).Value = dt.Rows(i)("PJ_ID").ToString()
                .Rows(i).Cells(2).Value = dt.Rows(i)("PJ_Name").ToString()
                .Rows(i).Cells(3).Value = dt.Rows(i)("PJ_Add").ToString()
                ' A NULL PJ_Money1 is shown as an empty cell. For example, 1234567.5 is shown as
                ' "1,234,567.50".
                .Rows(i).Cells(4).Value = If(IsDBNull(dt.Rows(i)("PJ_Money1")), "", CDbl(dt.Rows(i)("PJ_Money1")).ToString("#,##0.00"))
                .Rows(i).Cells(5).Value = dt.Rows(i)("PJ_FM_Name").ToString()
            Next
        End With
    End Sub

    ' เลือกโครงการ
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' A header click arrives with index -1, and indexing with it throws into the empty Catch,
        ' so such clicks do nothing.
        Try
            ' เลือกรายการ
            If DataGridView1.Columns(e.ColumnIndex).HeaderText = "เลือกรายการ" Then

                ' Cells 1 and 2 hold the project ID and name written by Get_Data_To_GridView1.
                ' Answering No leaves the form open and unchanged.
                If M_cd.confirm("เลือกรายการ   " + DataGridView1.Rows(e.RowIndex).Cells(1).Value + " " + vbCrLf + vbCrLf + " ชื่อ   " + DataGridView1.Rows(e.RowIndex).Cells(2).Value + "   ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                    Exit Sub
                End If

                Cursor.Current = Cursors.WaitCursor

                With frm_Home_ad
                    ' This writes into the default frm_Home_ad instance, which is how the
                    ' selection reaches the caller, since this form returns nothing.
                    .Txt_Project_ID.Text = DataGridView1.Rows(e.RowIndex).Cells(1).Value
                    .Txt_Project_Name.Text = DataGridView1.Rows(e.RowIndex).Cells(2).Value
                End With
                Me.Close()

            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
