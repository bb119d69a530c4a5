' A picker for interested home buyers that lists records from TB_Home_Interested, filtered by a
' date range, group, status and name text, and hands the chosen record to frm_Home_Sale. Load
' fills the group and status combo boxes from the table's distinct values and then fills the grid.
' The Search button, Enter in the search box and a change of group or status all re-run the same
' grid query. Queries go through the shared Sql variable, so each one is assigned just before the
' helper that runs it.
Imports DevExpress.Utils

Public Class frm_interested_in_Home_Select
    Private Sub frm_interested_in_Home_Select_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Cursor.Current = Cursors.WaitCursor
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today

        '*แสดง=ลูกค้า
        Txt_Group.Items.Clear()
        ' The helper takes no query argument and reads Sql, so this assignment must come before
        ' the call.
        Sql = "select Distinct IR_GroupName from TB_Home_Interested Order by IR_GroupName ASC"
        cmd_excuteComboBoxAndListBox(Txt_Group)
        ' ทั้งหมด is added after the database values and chosen by default; the grid query treats
        ' it as no filter on this column.
        Txt_Group.Items.Add("ทั้งหมด")
        Txt_Group.Text = "ทั้งหมด"
        '*แสดง=สถานะ
        Txt_Status.Items.Clear()
        Sql = "select Distinct IR_Status from TB_Home_Interested Order by IR_Status ASC"
        cmd_excuteComboBoxAndListBox(Txt_Status)
        Txt_Status.Items.Add("ทั้งหมด")
        Txt_Status.Text = "ทั้งหมด"

        'Get_Data
        '*ค้นหา=คน&บริษัท/สถานะ
        Get_Data_To_GridView1()
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        'Get_Data
        '*ค้นหา=คน&บริษัท/สถานะ
        Get_Data_To_GridView1()
    End Sub
    Private Sub Txt_Bil_ID_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            'Get_Data
            '*ค้นหา=คน&บริษัท/สถานะ
            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Txt_PJ_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Group.SelectedIndexChanged
        'Get_Data
        '*ค้นหา=คน&บริษัท/สถานะ
        Get_Data_To_GridView1()
    End Sub
    Private Sub Txt_Group_Name_H_SelectedIndexChanged(sender As Object, e As EventArgs)
        'Get_Data
        '*ค้นหา=คน&บริษัท/สถานะ
        Get_Data_To_GridView1()
    End Sub
    Private Sub Txt_Status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Status.SelectedIndexChanged
        'Get_Data
        '*ค้นหา=คน&บริษัท/สถานะ
        Get_Data_To_GridView1()
    End Sub
    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                ' ColumnCount trims any extra columns from the end, so the button column added on
                ' an earlier call is dropped and added again below, and the grid stays at 10 text
                ' columns plus one button column.
                .ColumnCount = 10
                .DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .DefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
                'ปุ่ม
                Dim btnC = New DataGridViewButtonColumn()
                btnC.Text = "เลือก"
                btnC.HeaderText = "เลือก"
                ' Each button shows the fixed text instead of a cell value; the click handler
                ' finds this column by its header text.
                btnC.UseColumnTextForButtonValue = True
                btnC.FlatStyle = FlatStyle.Flat
                btnC.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                btnC.DefaultCellStyle.ForeColor = Color.Blue
                btnC.Width = 100
                .Columns.Add(btnC)

                '*ค้นหา=คน&บริษัท/สถานะ
                If Txt_Group.Text = "ทั้งหมด" And Txt_Status.Text = "ทั้งหมด" Then
                    Sql = "SELECT Format(IR_Date,'dd MMMM yy','TH')as IR_DateTH, * FROM TB_Home_Interested " & "Where IR_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND IR_Name_Lastname Like '%" & Txt_Search.Text.Replace("'", "''") & "%' " & "OR IR_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND IR_Nic_Name Like '%" & Txt_Search.Text.Replace("'", "''") & "%' ORDER BY IR_Date, IR_Name_Lastname,IR_Nic_Name ASC"
                ElseIf Txt_Group.Text <> "ทั้งหมด" And Txt_Status.Text = "ทั้งหมด" Then
                    Sql = "SELECT Format(IR_Date,'dd MMMM yy','TH')as IR_DateTH, * FROM TB_Home_Interested " & "Where IR_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND IR_GroupName='" & Txt_Group.Text.Replace("'", "''") & "' AND IR_Name_Lastname Like '%" & Txt_Search.Text.Replace("'", "''") & "%' " & "OR IR_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND IR_GroupName='" & Txt_Group.Text.Replace("'", "''") & "' AND IR_Nic_Name Like '%" & Txt_Search.Text.Replace("'", "''") & "%' ORDER BY IR_Date, IR_Name_Lastname,IR_Nic_Name ASC"
                ElseIf Txt_Group.Text <> "ทั้งหมด" And Txt_Status.Text <> "ทั้งหมด" Then
                    Sql = "SELECT Format(IR_Date,'dd MMMM yy','TH')as IR_DateTH, * FROM TB_Home_Interested " & "Where IR_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND IR_GroupName='" & Txt_Group.Text.Replace("'", "''") & "' AND IR_Status='" & Txt_Status.Text.Replace("'", "''") & "' AND IR_Name_Lastname Like '%" & Txt_Search.Text.Replace("'", "''") & "%' " & "OR IR_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND IR_GroupName='" & Txt_Group.Text.Replace("'", "''") & "' AND IR_Status='" & Txt_Status.Text.Replace("'", "''") & "' AND IR_Nic_Name Like '%" & Txt_Search.Text.Replace("'", "''") & "%' ORDER BY IR_Date, IR_Name_Lastname,IR_Nic_Name ASC"
                ElseIf Txt_Group.Text = "ทั้งหมด" And Txt_Status.Text <> "ทั้งหมด" Then
                    Sql = "SELECT Format(IR_Date,'dd MMMM yy','TH')as IR_DateTH, * FROM TB_Home_Interested " & "Where IR_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND IR_Status='" & Txt_Status.Text.Replace("'", "''") & "' AND IR_Name_Lastname Like '%" & Txt_Search.Text.Replace("'", "''") & "%' " & "OR IR_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND IR_Status='" & Txt_Status.Text.Replace("'", "''") & "' AND IR_Nic_Name Like '%" & Txt_Search.Text.Replace("'", "''") & "%' ORDER BY IR_Date, IR_Name_Lastname,IR_Nic_Name ASC"
                End If

                ' Runs the Sql just built; IR_DateTH is the Thai-formatted date selected in front
                ' of the full row.
                Dim dtt = CType(cmd_excuteTeDataTable(), DataTable)

                ' Rows are cleared and rebuilt by index, so row i of the grid matches row i of the
                ' result.
                .Rows.Clear()
                For i As Integer = 0 To dtt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 30

                    ' Column 0 is a running number from 1, not a database value.
                    .Rows(i).Cells(0).Value = i + 1
                    .Rows(i).Cells(1).Value = (dtt.Rows(i)("IR_DateTH").ToString())
                    .Rows(i).Cells(2).Value = (dtt.Rows(i)("IR_GroupName").ToString())
                    .Rows(i).Cells(3).Value = (dtt.Rows(i)("IR_Name_Lastname").ToString())

                    .Rows(i).Cells(4).Value = (dtt.Rows(i)("IR_Nic_Name").ToString())
                    .Rows(i).Cells(5).Value = (dtt.Rows(i)("IR_Contact").ToString())
                    .Rows(i).Cells(6).Value = (dtt.Rows(i)("IR_Type").ToString())
                    ' Column 7 holds Rows_ID, which the cell-click handler reads to find the
                    ' record again.
                    .Rows(i).Cells(7).Value = (dtt.Rows(i)("Rows_ID").ToString())

                    .Rows(i).Cells(8).Value = (dtt.Rows(i)("IR_Status").ToString())
                    .Rows(i).Cells(9).Value = (dtt.Rows(i)("IR_Remark").ToString())
                Next
            End With
        Catch ex As Exception
            ' Any failure while querying or filling shows the error text; the cursor is reset
            ' after the Try either way.
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            ' A header click gives RowIndex -1, and the exception it raises ends in the
            ' Catch, which shows no message for it, so nothing happens.
            Dim Rows_ID As String = DataGridView1.Rows(e.RowIndex).Cells(7).Value

            ' Only the button column has this header, so clicks on other cells do nothing past
            ' reading the row.
            Dim HeaderText As String = DataGridView1.Columns(e.ColumnIndex).HeaderText
            If HeaderText = "เลือก" Then
                Cursor.Current = Cursors.WaitCursor
                With frm_Home_Sale
                    '***เลือกปุ่ม   รายการเก็บ
                    Sql = String.Format("SELECT * FROM TB_Home_Interested Where Rows_ID='" & Replace(Rows_ID, "'", "''") & "'")
                    Dim dtt = CType(cmd_excuteTeDataTable(), DataTable)

                    ' Rows(0) assumes the ID still exists; if no row comes back, the exception
                    ' goes to the Catch and a message is shown.
                    .Txt_Cus_ID.Text = (dtt.Rows(0)("Rows_ID").ToString())
                    .Txt_Cus_Name.Text = (dtt.Rows(0)("IR_Name_Lastname").ToString())
                    .Txt_Cus_add.Text = (dtt.Rows(0)("IR_Contact").ToString())
                End With

                ' Closes the picker once the ID, name and contact have been copied into
                ' frm_Home_Sale.
                Me.Close()
            End If

        Catch ex As Exception
            ' The message appears only for a real cell, so a header click, which makes the row
            ' read fail, stays silent.
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then msg_confirm("เลือกรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
    ''' <summary>
    ''' Swallowing every key stops typing in both combo boxes, so their text can only be a loaded
    ''' value or ทั้งหมด, which the query branches rely on.
    ''' </summary>
    Private Sub Txt_Status_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Status.KeyPress, Txt_Group.KeyPress
        e.Handled = True
    End Sub
End Class
