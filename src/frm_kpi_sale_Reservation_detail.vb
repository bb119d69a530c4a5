''' <summary>
''' Shows reservations with their customer, salesperson and first receipt number for a date range
''' and one salesperson name, in a DataGridView. Load styles the grid and fills it, and the search
''' button refills it with the same routine. Get_Data_To_GridView1 builds the query into the shared
''' Sql variable and reads the result back as a DataTable. It copies each row into the grid and
''' turns rows with no receipt red, using the Not_Money count to show or hide the red legend. A bold
''' total row comes last.
''' </summary>
Public Class frm_kpi_sale_Reservation_detail
    Dim Not_Money As Integer
    Private Sub frm_kpi_sale_Reservation_detail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        With Me.DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            ' Column 0 stays hidden and is never filled; data starts at column 1 with the running
            ' number.
            .Columns(0).Visible = False
            .Columns(1).Width = 50
            .Columns(2).Width = 100
        End With
        Get_Data_To_GridView1()
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub
    Private Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With Me.DataGridView1
                ' Each reservation appears once, with at most one matching receipt row. The salesperson filter
                ' must equal FirstName + " " + LastName exactly, and single quotes are doubled.
                Sql = String.Format("SELECT Format(T1.Re_date,'dd MMMM yy','TH')as Re_DateTH, T1.*, T2.* , isnull(T3.Bil_Tax_ID,'')as Bil_Tax_ID, T4.FirstName,T4.LastName " &
                    "FROM TB_Reservation T1 " &
                    "inner join TB_Customer T2 ON T1.Cus_ID=T2.CS_ID " &
                    "OUTER APPLY (SELECT TOP 1 R.Bil_Tax_ID FROM tbl_receipt R WHERE R.Bil_Tax_SaleID=T1.Re_ID ORDER BY R.Bil_Tax_ID) T3 " &
                    "Left join tb_User_Account T4 ON T1.User_EM=T4.Username " &
                    "Where T1.Re_date >= '" & GetdateStart(DateTimePicker1.Value) & "' AND T1.Re_date < '" & GetdateStart(DateTimePicker2.Value.AddDays(1)) & "' " &
                    "AND (T4.FirstName+' '+T4.LastName)='" & Replace(Txt_EM_Name.Text, "'", "''") & "' " &
                    "ORDER BY T1.Re_Date, T1.PJ_Name,T1.Home_name ASC")
                ' The query reaches this call only through the shared Sql variable, so Sql must be
                ' set just before it.
                Dim dt As DataTable = cmd_excuteTeDataTable()
                ' Clearing first keeps grid row i in line with table row i, which the Rows(i)
                ' indexing below depends on.
                .Rows.Clear()
                ' Reset on every search so red rows from an earlier search don't keep the legend
                ' visible.
                Not_Money = 0
                For i As Integer = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 28
                    ' Running number starts at 1, so the third reservation shows 3.
                    .Rows(i).Cells(1).Value = (i + 1)
                    .Rows(i).Cells(2).Value = dt.Rows(i)("Re_DateTH").ToString
                    .Rows(i).Cells(3).Value = dt.Rows(i)("PJ_Name").ToString
                    .Rows(i).Cells(4).Value = dt.Rows(i)("Home_name").ToString
                    .Rows(i).Cells(5).Value = dt.Rows(i)("Home_Detail").ToString
                    .Rows(i).Cells(6).Value = dt.Rows(i)("Re_ID").ToString
                    .Rows(i).Cells(7).Value = dt.Rows(i)("Cus_ID").ToString
                    .Rows(i).Cells(8).Value = dt.Rows(i)("CS_Name").ToString
                    .Rows(i).Cells(9).Value = dt.Rows(i)("CS_ad1").ToString & " " & dt.Rows(i)("CS_ad2").ToString & " " & dt.Rows(i)("CS_ad3").ToString & " " & dt.Rows(i)("CS_ad4").ToString & " " & dt.Rows(i)("CS_ad5").ToString & " " & dt.Rows(i)("CS_ad6").ToString & " " & dt.Rows(i)("CS_ad7").ToString & " " & dt.Rows(i)("CS_Post_ID").ToString
                    .Rows(i).Cells(10).Value = dt.Rows(i)("CS_Phone").ToString & " " & dt.Rows(i)("CS_Email").ToString
                    ' A null Re_Price makes CDbl throw. The Catch then reports it and leaves the
                    ' grid partly filled with no total row.
                    .Rows(i).Cells(11).Value = CDbl(dt.Rows(i)("Re_Price")).ToString("#,##0.00")
                    .Rows(i).Cells(12).Value = dt.Rows(i)("Bil_Tax_ID").ToString
                    .Rows(i).Cells(13).Value = dt.Rows(i)("Re_Remark").ToString
                    .Rows(i).Cells(14).Value = dt.Rows(i)("FirstName").ToString & " " & dt.Rows(i)("LastName").ToString

                    ' isnull in the query turns "no matching receipt" into an empty string, so
                    ' this test catches reservations that have no receipt.
                    If dt.Rows(i)("Bil_Tax_ID").ToString = "" Then
                        For images As Integer = 0 To .Columns.Count - 1
                            .Rows(i).Cells(images).Style.ForeColor = Color.Red
                            ' This counts cells, not rows: two rows without a receipt in a
                            ' 15-column grid give 30. The value is only compared with zero.
                            Not_Money += 1
                        Next
                    End If
                Next
                If Not_Money > 0 Then
                    ProgressBar_Red.Visible = True
                    Lbl_Red.Visible = True
                Else
                    ProgressBar_Red.Visible = False
                    Lbl_Red.Visible = False
                End If
            End With
            '--ยอดรวม
            Dim Sum_Money As Double = CDbl(Sum_Column_DataGridView(DataGridView1, 11))
            Dim formatText As String = "###,###,##0.00"
            With Me.DataGridView1
                ' Rows.Count before Add is the index the added row gets, e.g. 4 after four data
                ' rows.
                Dim newRowIndex As Integer = .Rows.Count
                .Rows.Add()
                .Rows(newRowIndex).Height = 25
                .Rows(newRowIndex).Cells(10).Value = "ยอดรวม"
                .Rows(newRowIndex).Cells(10).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(newRowIndex).Cells(11).Value = Format(Sum_Money, formatText)
                .Rows(newRowIndex).Cells(10).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                .Rows(newRowIndex).Cells(11).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
            End With
        Catch ex As Exception
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' This runs after either the Try or the Catch, because the Catch doesn't rethrow.
        Cursor.Current = Cursors.Default
    End Sub
End Class
