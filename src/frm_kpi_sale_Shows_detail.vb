''' <summary>
''' Lists follow-up records of interested customers in DataGridView1 for a chosen date range,
''' optionally narrowed to one employee's full name and one follow-up status. Loading the form
''' styles the grid and runs the query once, and the search button runs the same query again.
''' Get_Data_To_GridView1 builds one SQL statement, runs it through the shared M_cd helper and
''' copies the returned DataTable into the grid row by row. Whether the employee column shows
''' depends on the employee combo of the frm_kpi_sale form, so that form's state is read here.
''' </summary>
Public Class frm_kpi_sale_Shows_detail

    Dim Division As String
    Dim User_Classified As String

    Private Sub frm_kpi_sale_Shows_detail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Column 0 is never filled, and column 1 holds the Rows_ID key for each record, so
            ' both stay hidden.
            .Columns(0).Visible = False
            .Columns(1).Visible = False
            .Columns(2).Width = 50
            ' Reads the default instance of frm_kpi_sale, so the employee column hides whenever
            ' that form's employee combo is disabled.
            If frm_kpi_sale.Combo_EM_Name.Enabled = False Then
                .Columns(5).Visible = False
            End If
        End With

        ' Runs only after the column setup above, so the first fill already uses the hidden
        ' columns and widths.
        Get_Data_To_GridView1()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub


    ''' <summary>
    ''' Friend so other forms in the assembly can ask this form to reload.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                ' Placeholders {0} and {1} take the two picker dates, and {2} and {3} are either
                ' empty or an extra AND clause. A filter box holding the literal compared below
                ' adds no clause, and single quotes in filter text are doubled. Every detail row
                ' joined to its header gives its own result row.
                M_cd.Sql = String.Format("
                WITH CTE_Main AS (
                    SELECT IR.Rows_ID,
                        IR.IR_PJ_ID, 
                        IR.IR_H_ID, 
                        IR.IR_Date, 
                        IR.IR_GroupName, 
                        IR.IR_Name_Lastname, 
                        IR.IR_Nic_Name, 
                        IR.IR_Contact, 
                        IR.IR_Remark, 
                        IR.IR_user_id, 
                        IR.IR_Age, 
                        IR.IR_Occupation, 
                        IR.IR_Income,
		                IRD.Follo_Date,
                        FORMAT(IRD.Follo_Date, 'dd MMM yy', 'TH') AS Follo_DateTH, 
		                IRD.Follo_Status, 
		                IRD.Follo_Appointment,
		                IRD.Follo_Appointment_date,
		                IRD.Follo_Detail,
                        us.FirstName, 
                        us.LastName, 
                        us.Supervisor_name
                        FROM TB_Home_Interested IR
						INNER JOIN TB_Home_Interested_Detail IRD
					ON IR.Rows_ID=IRD.IR_ID
                    INNER JOIN tb_User_Account us 
                        ON IR.IR_user_id = us.user_id
   
                        ),
                    CTE_MaxDate AS (
                        SELECT  
                            IR_ID,
                            MAX(Follo_Appointment_date) AS MaxAppointmentDate
                        FROM 
                            TB_Home_Interested_Detail
                        GROUP BY IR_ID
                    )
                    SELECT 
                        M.Rows_ID,
                        M.Follo_DateTH, 
                        M.IR_GroupName, 
                        M.FirstName, 
                        M.LastName, 
                        M.IR_Name_Lastname, 
                        M.IR_Nic_Name, 
                        M.IR_Contact, 
                        M.Follo_Status, 
                        M.IR_Remark, 
                        M.Supervisor_name, 
                        M.Follo_Appointment,
                        FORMAT(M.Follo_Appointment_date, 'dd MMM yy', 'TH') AS Follo_Appointment_dateTH,
                        DATEDIFF(DAY, GETDATE(), M.Follo_Appointment_date) AS DaysUntilAppointment,
						M.Follo_Detail
                        
                    FROM 
                        CTE_Main M

                WHERE 
                    M.Follo_Date BETWEEN '{0}' AND '{1}'
                    {2} {3}

                ORDER BY 
                    M.Follo_Date, M.IR_GroupName, (M.FirstName + ' ' + M.LastName) ASC
                ", GetdateStart(DateTimePicker1.Value), GetdateStart(DateTimePicker2.Value),
                                         If(Txt_EM_Name.Text <> "ทั้งหมด", "AND (M.FirstName + ' ' + M.LastName) = '" & Txt_EM_Name.Text.Replace("'", "''") & "'", ""),
                                          If(Txt_Status.Text <> "ทั้งหมด", "AND M.Follo_Status = '" & Txt_Status.Text.Replace("'", "''") & "'", ""))

                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable

                ' Clearing first keeps repeated searches from appending, and it makes grid row i
                ' line up with DataTable row i in the loop below.
                .Rows.Clear()
                For i As Integer = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 30
                    .Rows(i).Cells(1).Value = dt.Rows(i)("Rows_ID").ToString
                    ' A one-based running number, so DataTable row 0 shows as 1.
                    .Rows(i).Cells(2).Value = i + 1
                    .Rows(i).Cells(3).Value = dt.Rows(i)("Follo_DateTH").ToString
                    .Rows(i).Cells(4).Value = dt.Rows(i)("IR_GroupName").ToString
                    ' Joins first and last name with one space, the same form the SQL employee
                    ' filter compares against.
                    .Rows(i).Cells(5).Value = dt.Rows(i)("FirstName").ToString & " " & dt.Rows(i)("LastName").ToString
                    .Rows(i).Cells(6).Value = dt.Rows(i)("IR_Name_Lastname").ToString
                    .Rows(i).Cells(7).Value = dt.Rows(i)("IR_Nic_Name").ToString
                    .Rows(i).Cells(8).Value = dt.Rows(i)("IR_Contact").ToString
                    .Rows(i).Cells(9).Value = dt.Rows(i)("Follo_Status").ToString
                    .Rows(i).Cells(10).Value = dt.Rows(i)("Follo_Detail").ToString
                    ' Two specific status values colour the nickname and status cells red, and any
                    ' other status, including an empty one, colours them blue.
                    If dt.Rows(i)("Follo_Status").ToString = "ไม่สนใจ" Or dt.Rows(i)("Follo_Status").ToString = "ไม่รับสาย" Then
                        .Rows(i).Cells(7).Style.ForeColor = Color.Red
                        .Rows(i).Cells(9).Style.ForeColor = Color.Red
                    Else
                        .Rows(i).Cells(7).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(9).Style.ForeColor = Color.Blue
                    End If

                    ' Both values come straight from the query, and a null appointment date shows
                    ' as an empty cell.
                    .Rows(i).Cells(11).Value = dt.Rows(i)("Follo_Appointment_dateTH").ToString
                    .Rows(i).Cells(12).Value = dt.Rows(i)("Follo_Appointment").ToString

                Next
            End With
        Catch ex As Exception
            ' Any failure in building, running or copying shows the exception text, and rows
            ' already added stay in the grid.
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' The cursor is reset after the Try block, so it returns to normal whether or not the load
        ' failed.
        Cursor.Current = Cursors.Default
    End Sub

End Class
