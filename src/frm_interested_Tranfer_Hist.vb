' Shows a history of transfers of interested-customer records between users, filtered by date
' range, search text, project, home type and status. On load the grid is styled, both date pickers
' are set to today, get_combobox fills the three filter combos, and Get_Data_To_GridView1 runs the
' first query. Each later search, whether by Enter in the search box, the search button or a
' user's pick in a combo, calls Get_Data_To_GridView1 again. That method rebuilds the WHERE clause
' from the current control values and refills the grid from scratch. get_combobox must run before
' the first load, because each filter compares its combo's text against the all-items entry that
' get_combobox appends and selects.
Imports System.Data.OleDb
Imports DevExpress.BonusSkins.Registrator.Pattern

Public Class frm_interested_Tranfer_Hist

    Private Sub frm_interested_Tranfer_Hist_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Column 0 is hidden and never written. Column 1 is hidden and receives each row's
            ' LogID, so a selected row can be tied back to its log record. Column 2 holds the
            ' running row number.
            .Columns(0).Visible = False
            .Columns(1).Visible = False
            .Columns(2).Width = 40

        End With
        ' Both pickers start at today, so the first load shows only today's transfers.
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today

        Call get_combobox()
        Call Get_Data_To_GridView1()
    End Sub

    Friend Sub get_combobox()

        ' Each block puts a query in M_cd.Sql and then calls cmd_excuteComboBoxAndListBox for the
        ' combo. The all-items entry is appended after the database values and selected, and
        ' Get_Data_To_GridView1 treats it as no filter for that column.
        M_cd.Sql = "select Distinct PJ_Name from TB_Project Order by PJ_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_Project_Name)
        Combo_Project_Name.Items.Add("ทั้งหมด")
        Combo_Project_Name.Text = "ทั้งหมด"

        ' ISNULL turns NULL home types into an empty string, so the list can hold a blank entry.
        ' The home-type change handler replaces a blank pick with the all-items entry.
        M_cd.Sql = "SELECT DISTINCT ISNULL(IR_Home_type,'')AS IR_Home_type from TB_Home_Interested order by IR_Home_type"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_home_type)
        Combo_home_type.Items.Add("ทั้งหมด")
        Combo_home_type.Text = "ทั้งหมด"

        M_cd.Sql = "select Distinct TransferStatus from TB_Home_Interested_Tracking_Transfer Order by TransferStatus ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_Status)
        Combo_Status.Items.Add("ทั้งหมด")
        Combo_Status.Text = "ทั้งหมด"

    End Sub

    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open.Click
        frm_interested_Transfer_EM.ShowDialog()
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True   ' แก้เสียง ติ๊ดๆ ตอน กด enter
            Call Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Get_Data_To_GridView1()

    End Sub

    Private Sub Txt_PJ_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Project_Name.SelectedIndexChanged
        ' Setting Text in get_combobox can raise this event during load. Requiring focus limits
        ' reloads to the user's own picks.
        If Combo_Project_Name.Focused = False Then Exit Sub
        Call Get_Data_To_GridView1()
    End Sub
    Private Sub Combo_home_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_home_type.SelectedIndexChanged
        If Combo_home_type.Focused = False Then Exit Sub
        If String.IsNullOrEmpty(Combo_home_type.Text) Then Combo_home_type.Text = "ทั้งหมด"
        Call Get_Data_To_GridView1()

    End Sub

    Private Sub Txt_Status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Status.SelectedIndexChanged
        If Combo_Status.Focused = False Then Exit Sub
        Call Get_Data_To_GridView1()
    End Sub

    Friend Sub Get_Data_To_GridView1()

        Try
            Cursor.Current = Cursors.WaitCursor

            With DataGridView1

                Dim keySearch = M_gn.CleanTextinput(Txt_Search.Text)
                Dim conditions As New List(Of String)
                ' --- เงื่อนไขพวก Where
                conditions.Add("TransferDate >= '" & M_gn.GetdateStart(DateTimePicker1.Value) & "'")
                ' The upper bound is the day after the second picker, compared with a strict
                ' less-than. So a range of 5 to 5 covers transfers on the 5th rather than nothing,
                ' as long as GetdateStart gives a day-start value.
                conditions.Add("TransferDate < '" & M_gn.GetdateStart(DateTimePicker2.Value.AddDays(1)) & "'")

                ' Empty search text adds no condition. Otherwise the text is matched anywhere in
                ' the nickname or the contact, so "som" matches "Somchai".
                If Not String.IsNullOrEmpty(keySearch) Then
                    conditions.Add("(IR_Nic_Name LIKE '%" & keySearch.Replace("'", "''") & "%' OR IR_Contact LIKE '%" & keySearch.Replace("'", "''") & "%')")
                End If

                If Combo_Project_Name.Text <> "ทั้งหมด" Then
                    ' Single quotes are doubled so that a name containing an apostrophe stays
                    ' inside the SQL string literal.
                    conditions.Add("IR_GroupName = '" & Combo_Project_Name.Text.Replace("'", "''") & "'")
                End If

                If Combo_home_type.Text <> "ทั้งหมด" Then
                    conditions.Add("IR_Home_Type = '" & Combo_home_type.Text.Replace("'", "''") & "'")
                End If

                ' --- เงื่อนไข ค้น สถานะ
                If Combo_Status.Text <> "ทั้งหมด" Then
                    conditions.Add("TransferStatus = '" & Combo_Status.Text.Replace("'", "''") & "'")
                End If


                ' The two date conditions are always added, so wherePart is never empty and the
                ' WHERE clause below always has a condition.
                Dim wherePart As String = String.Join(" AND ", conditions)

                ' ค้นหา
                M_cd.Sql =
                 $"
                    WITH CTE_Header AS (   
                        SELECT 
					           Trf.InterestedID,
                               Trf.LogID ,
                               Trf.TransferDate,
                               Trf.FromThemeID ,
                               Trf.FromUser ,
                               Trf.Note ,
                               Trf.ToThemeID ,
                               Trf.ToUser ,
                               Trf.TransferStatus,
                               FORMAT(Trf.TransferDate, 'dd MMM yy', 'TH') AS TransferDateTH,
                               IR.IR_Nic_Name,
					           IR.IR_Contact,
					           IR.IR_GroupName,
					           IR.IR_Home_Type,
					           IR.IR_Occupation,
                               (usfrom.FirstName+' '+usfrom.LastName)AS FromUserFullname,
                               (usTo.FirstName+' '+usTo.LastName)AS ToUserFullname
                          FROM TB_Home_Interested_Tracking_Transfer Trf
                          LEFT JOIN TB_Home_Interested IR ON Trf.InterestedID=IR.Rows_ID
                          LEFT JOIN tb_User_Account usfrom ON Trf.FromUser=usfrom.user_id
                          LEFT JOIN tb_User_Account usTo ON Trf.ToUser=usTo.user_id
                        ),
                        CTE_FolloInterlested AS (
                            SELECT  
	                        IR_ID,
                                STRING_AGG(
                                    CAST(
                                        LTRIM(RTRIM(FORMAT(Follo_Date, 'dd MMM yy','TH') + ' '+Follo_Detail))
                                        AS NVARCHAR(MAX)
                                    ),
                                    CHAR(13) + CHAR(10)
                                ) WITHIN GROUP (ORDER BY Follo_Date ASC) AS Detail
                            FROM TB_Home_Interested_Detail_Transfer 
                            GROUP BY IR_ID
                        )
                        SELECT H.* ,D.Detail  FROM CTE_Header H
                        LEFT JOIN CTE_FolloInterlested D ON H.InterestedID=D.IR_ID
                        WHERE {wherePart}
                        ORDER BY TransferDate DESC"

                ' The query left-joins each transfer log to its interested record and to both
                ' users' names, so a transfer with no match still appears with blank fields. It
                ' also attaches every follow-up note for that record, each with a Thai-formatted
                ' date, joined by CR LF and ordered oldest first.
                Dim DT As DataTable = M_cd.cmd_excuteTeDataTable

                ' Clearing first makes each search replace the grid instead of adding to it.
                .Rows.Clear()

                If DT.Rows.Count > 0 Then

                    ' Rows are added in DataTable order, so grid row i matches DT row i. Because
                    ' the query sorts newest first, number 1 is the latest transfer.
                    For i = 0 To DT.Rows.Count - 1

                        .Rows.Add()
                        .Rows(i).Height = 40
                        .Rows(i).Cells(1).Value = DT.Rows(i)("LogID").ToString  ' ให้ค่าของ คอลัม ที่ซ่อน  เป็น LogID
                        .Rows(i).Cells(2).Value = i + 1
                        .Rows(i).Cells(3).Value = DT.Rows(i)("TransferDateTH").ToString
                        .Rows(i).Cells(4).Value = DT.Rows(i)("IR_Nic_Name").ToString + " " + DT.Rows(i)("IR_Contact").ToString
                        .Rows(i).Cells(5).Value = DT.Rows(i)("IR_GroupName").ToString + " " + DT.Rows(i)("IR_Home_Type").ToString
                        ' Detail can span several lines, which the wrap mode set on load displays
                        ' within the 40-pixel row.
                        .Rows(i).Cells(6).Value = DT.Rows(i)("Detail").ToString
                        .Rows(i).Cells(7).Value = DT.Rows(i)("TransferStatus").ToString
                        .Rows(i).Cells(8).Value = DT.Rows(i)("FromUserFullname").ToString
                        .Rows(i).Cells(9).Value = DT.Rows(i)("ToUserFullname").ToString

                    Next
                End If
            End With

        Catch ex As Exception
            ' A failure in the query or while filling is reported with its message. The grid keeps
            ' whatever it held at that point, which can be a partly filled list.
            M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Because the catch swallows the exception, this line runs on both success and failure and
        ' restores the normal cursor.
        Cursor.Current = Cursors.Default
    End Sub
End Class
