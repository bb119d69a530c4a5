''' <summary>
''' Lists customers created within a date range whose CS_Search text contains the search box text,
''' and opens edit or delete actions for a chosen row. Get_Data_To_GridView1 is the single refresh
''' path: form activation, the search button, Enter in the search box and a successful delete all
''' call it. Clicking a "..." cell stores that row's ID and name in Cus_ID and Cus_name, then shows
''' the context menu. The menu's edit and delete handlers read those fields, so they act on the last
''' row picked. The LoadErrorShown flag guards activation reloads.
''' </summary>
Public Class frm_customer_list
    Dim Cus_ID As String
    Dim Cus_name As String
    ''' <summary>
    ''' Set to True before an activation load and back to False only at the end of
    ''' Get_Data_To_GridView1, so a load that throws part-way blocks every later activation reload.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False
    Private Sub frm_customer_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .Columns(0).Width = 50
            .Columns(1).Width = 50
            .Columns(2).Width = 100
        End With
        ' The default filter runs from the first to the last day of the current month.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)
    End Sub

    Private Sub frm_customer_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Activated also fires when a modal dialog opened from this form closes, so the list is
        ' reloaded after an add or edit.
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Get_Data_To_GridView1()
    End Sub

    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open.Click
        With frm_customer_ad
            .Clear_TextBox()
            .ShowDialog()
        End With
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub

    Friend Sub Get_Data_To_GridView1()
        Cursor.Current = Cursors.WaitCursor
        With DataGridView1
            ' Both dates go through GetdateStart and are compared as 'yyyy-MM-dd' strings, so
            ' Between includes both end days. Quotes in the search text are doubled, so O'Neil
            ' becomes O''Neil. TOP(200) caps the rows shown.
            M_cd.Sql = "select TOP(200) * from TB_Customer where Format(CS_date_time_ad,'yyyy-MM-dd','EN') Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND CS_Search like '%" & Replace(Txt_Search.Text, "'", "''") & "%'"
            Dim table As DataTable = M_cd.cmd_excuteTeDataTable()

            .Rows.Clear()
            ' Rows are added in order after the Clear, so grid row i lines up with table row i.
            ' Column 0 is not filled. Column 1 gets a running number starting at 1.
            For i As Integer = 0 To table.Rows.Count - 1 Step 1
                .Rows.Add()
                .Rows(i).Height = 25
                .Rows(i).Cells(1).Value = i + 1
                .Rows(i).Cells(2).Value = table.Rows(i).Item("CS_ID").ToString
                .Rows(i).Cells(3).Value = table.Rows(i).Item("CS_Name").ToString
                ' The address parts and post code are joined with single spaces, so empty parts
                ' leave repeated spaces.
                .Rows(i).Cells(4).Value = table.Rows(i).Item("CS_ad1").ToString & " " & table.Rows(i).Item("CS_ad2").ToString & " " & table.Rows(i).Item("CS_ad3").ToString & " " & table.Rows(i).Item("CS_ad4").ToString & " " & table.Rows(i).Item("CS_ad5").ToString & " " & table.Rows(i).Item("CS_ad6").ToString & " " & table.Rows(i).Item("CS_ad7").ToString & " " & table.Rows(i).Item("CS_Post_ID").ToString
                .Rows(i).Cells(5).Value = table.Rows(i).Item("CS_Phone").ToString & " " & table.Rows(i).Item("CS_Email").ToString
                .Rows(i).Cells(6).Value = Format(table.Rows(i).Item("CS_date_time_ad"), "dd-MM-yyyy").ToString
            Next
        End With
        LoadErrorShown = False
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' If the clicked cell is not a row cell, for example a header, the row index is invalid and
    ''' the catch swallows the error.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try
            With DataGridView1
                ' Cells 2 and 3 are the ID and name written by Get_Data_To_GridView1.
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    Cus_ID = .Rows(e.RowIndex).Cells(2).Value
                    Cus_name = .Rows(e.RowIndex).Cells(3).Value
                    Dim pos As New System.Drawing.Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip1.Show(pos)
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Both items are reset to disabled with "restricted" captions on every opening. Each one
        ' is enabled again only if its own permission check passes.
        Btn_Open_Edit.Enabled = False
        Btn_Delete.Enabled = False
        Btn_Open_Edit.Text = "1. แก้ไขข้อมูล(จำกัดสิทธิ์)"
        Btn_Delete.Text = "2. ลบข้อมูล(จำกัดสิทธิ์)"
        If M_permiss.HasPermission("chk_64") Then
            Btn_Open_Edit.Enabled = True
            Btn_Open_Edit.Text = "1. แก้ไขข้อมูล"
        End If
        If M_permiss.HasPermission("chk_65") Then
            Btn_Delete.Enabled = True
            Btn_Delete.Text = "2. ลบข้อมูล"
        End If
    End Sub

    Private Sub Btn_Open_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Open_Edit.Click
        Cursor.Current = Cursors.WaitCursor
        With frm_customer_ad
            ' Cus_ID must still match a customer. If no row comes back, reading Rows(0) below
            ' throws.
            M_cd.Sql = "select * from TB_Customer Where CS_ID='" & Replace(Cus_ID, "'", "''") & "'"
            Dim table As DataTable = M_cd.cmd_excuteTeDataTable()

            .txt_ID.Text = table.Rows(0).Item("CS_ID").ToString
            .txt_Name_Last.Text = table.Rows(0).Item("CS_Name").ToString
            .Txt_SmartCard_ID.Text = table.Rows(0).Item("CS_Smart_ID").ToString
            .Txt_Add1.Text = table.Rows(0).Item("CS_ad1").ToString
            .Txt_Add2.Text = table.Rows(0).Item("CS_ad2").ToString
            .Txt_Add3.Text = table.Rows(0).Item("CS_ad3").ToString
            .Txt_Add4.Text = table.Rows(0).Item("CS_ad4").ToString
            .Txt_Add5.Text = table.Rows(0).Item("CS_ad5").ToString
            .Txt_Add6.Text = table.Rows(0).Item("CS_ad6").ToString
            .Txt_Add7.Text = table.Rows(0).Item("CS_ad7").ToString
            .txt_Phone.Text = table.Rows(0).Item("CS_Phone").ToString
            .txt_Email.Text = table.Rows(0).Item("CS_Email").ToString
            .Txt_Post_ID.Text = table.Rows(0).Item("CS_Post_ID").ToString
            .Txt_Taxid.Text = table.Rows(0).Item("CS_Taxid").ToString
            .Txt_Book_Name.Text = table.Rows(0).Item("CS_BookName").ToString
            .Txt_Book_Number.Text = table.Rows(0).Item("CS_BookNumber").ToString
            .Txt_Bank_Name.Text = table.Rows(0).Item("CS_BankName").ToString

            ' The stored dates are assigned as text, and the date picker converts them implicitly.
            .DateTime_Date_Of_Bridth.Value = table.Rows(0).Item("CS_Birth").ToString
            .DateTime_IssueDate.Value = table.Rows(0).Item("CS_Issue").ToString
            ' In edit mode the ID field cannot be changed and the save button is relabelled, so
            ' the dialog updates the existing record.
            .txt_ID.Enabled = False
            .Btn_SMT_Open.Enabled = False
            .btn_Save.Text = "แก้ไขข้อมูล"

            .btn_Save.ForeColor = Color.Red
            .ShowDialog()
        End With
    End Sub

    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        M_cd.Sql = "select count (*) from TB_Reservation where Cus_ID='" & Replace(Cus_ID, "'", "''") & "'"
        ' A customer referenced by any reservation cannot be deleted. A warning is shown and the
        ' method stops.
        If M_cd.cmd_excuteScalar > 0 Then
            M_cd.msg_confirm("ถูกนำเอาไปใช้เปิดใบจองแล้ว ไม่สามารถดำเนินการลบได้ !", "แจ้งเตือน")
            Exit Sub
        End If
        If M_cd.confirm("คุณต้องการลบข้อมูล ID   " & Cus_ID & " " & vbCrLf & vbCrLf & " ชื่อ   " & Cus_name & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If
        M_cd.Sql = "delete from TB_Customer where CS_ID = '" & Replace(Cus_ID, "'", "''") & "'"
        ' Zero affected rows means nothing matched Cus_ID. In that case an error is shown and the
        ' grid is left unchanged.
        If M_cd.cmd_excuteNonquery() = 0 Then
            M_cd.msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
        Else
            M_gn.PlaySoundEffect_Delete()
            ' The grid is refreshed before the success message, so the deleted row is already gone
            ' when the message appears.
            Get_Data_To_GridView1()
            M_cd.msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
        End If
    End Sub

End Class
