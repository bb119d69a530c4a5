''' <summary>
''' Lists purchase agreements whose date falls between the two pickers and whose reservation user's
''' full name matches the name box, one grid row each, then appends a bold total row for the deposit
''' column. Load styles the grid and runs the query once; the search button reruns it with the
''' current inputs. Rows with no receipt number are painted red, and Not_Money decides whether the
''' red legend controls are shown.
''' </summary>
Public Class frm_kpi_sale_Agreement_detail
    ''' <summary>
    ''' Raised once per column for each receipt-less row, so only zero versus non-zero is
    ''' meaningful; it is reset at the start of each query.
    ''' </summary>
    Dim Not_Money As Integer
    Private Sub frm_kpi_sale_Agreement_detail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells

            ' Column 0 is never filled by the loader, which writes cells 1 to 14, so the designed
            ' grid needs at least 15 columns.
            .Columns(0).Visible = False
            .Columns(1).Width = 50
            .Columns(2).Width = 100
        End With
        ' Runs the query at once with the pickers' initial dates and the name box's initial text.
        Get_Data_To_GridView1()
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub
    Private Sub Get_Data_To_GridView1()
        Try
            ' The default cursor is restored after the Try block, so it is also restored when the
            ' catch swallows an error.
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                ' Filtering on T5 names drops agreements with no matching reservation or user, so
                ' those left joins act as inner joins. Each agreement appears once, with at most one
                ' matching receipt.
                Sql = String.Format("SELECT Format(T1.Pu_date,'dd MMMM yy','TH')as Pu_DateTH, T1.*, T2.* , isnull(T3.Bil_Tax_ID,'')as Bil_Tax_ID, " _
                        & "T5.FirstName,T5.LastName FROM TB_Purchase_agreement T1 inner join TB_Customer T2 " _
                        & "ON T1.Cus_ID=T2.CS_ID " _
                        & "OUTER APPLY (SELECT TOP 1 R.Bil_Tax_ID FROM tbl_receipt R WHERE R.Bil_Tax_SaleID=T1.Pu_ID ORDER BY R.Bil_Tax_ID) T3 " _
                        & "Left join TB_Reservation T4 ON T1.Re_ID=T4.Re_ID " _
                        & "Left join tb_User_Account T5 ON T4.User_EM=T5.Username " _
                        & "Where T1.Pu_date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' " _
                        & "AND (T5.FirstName+' '+T5.LastName)='" & Txt_EM_Name.Text.Replace("'", "''") & "' " _
                        & "ORDER BY T1.Pu_Date, T1.PJ_Name,T1.Home_name ASC")
                ' Sql is set just above and is not declared in this class; the call takes no
                ' argument.
                Dim DT As DataTable = cmd_excuteTeDataTable()
                ' Clearing also removes the previous total row, so repeated searches do not stack
                ' totals.
                .Rows.Clear()
                Not_Money = 0
                For i As Integer = 0 To DT.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 38
                    ' Shows a 1-based sequence number: the first record gets 1.
                    .Rows(i).Cells(1).Value = i + 1
                    .Rows(i).Cells(2).Value = DT.Rows(i)("Pu_DateTH").ToString
                    .Rows(i).Cells(3).Value = DT.Rows(i)("PJ_Name").ToString
                    .Rows(i).Cells(4).Value = DT.Rows(i)("Home_name").ToString
                    .Rows(i).Cells(5).Value = DT.Rows(i)("Home_Detail").ToString
                    .Rows(i).Cells(6).Value = DT.Rows(i)("Pu_ID").ToString
                    .Rows(i).Cells(7).Value = DT.Rows(i)("Cus_ID").ToString
                    .Rows(i).Cells(8).Value = DT.Rows(i)("CS_Name").ToString
                    .Rows(i).Cells(9).Value = DT.Rows(i)("CS_ad1").ToString & " " & DT.Rows(i)("CS_ad2").ToString & " " &
                                              DT.Rows(i)("CS_ad3").ToString & " " & DT.Rows(i)("CS_ad4").ToString & " " &
                                              DT.Rows(i)("CS_ad5").ToString & " " & DT.Rows(i)("CS_ad6").ToString & " " &
                                              DT.Rows(i)("CS_ad7").ToString & " " & DT.Rows(i)("CS_Post_ID").ToString
                    .Rows(i).Cells(10).Value = DT.Rows(i)("CS_Phone").ToString & " " & DT.Rows(i)("CS_Email").ToString
                    ' A deposit of 1234.5 shows as "1,234.50"; a value CDbl cannot convert throws
                    ' and ends up in the catch.
                    .Rows(i).Cells(11).Value = CDbl(DT.Rows(i)("Pu_H_Deposit")).ToString("#,##0.00")
                    .Rows(i).Cells(12).Value = DT.Rows(i)("Bil_Tax_ID").ToString 'ใบเสร็จ
                    .Rows(i).Cells(13).Value = DT.Rows(i)("Pu_Remark").ToString
                    .Rows(i).Cells(14).Value = DT.Rows(i)("FirstName").ToString & " " & DT.Rows(i)("LastName").ToString
                    ' The query turns a missing receipt into '', so an empty string here means
                    ' OUTER APPLY found no receipt for the agreement.
                    If DT.Rows(i)("Bil_Tax_ID").ToString = "" Then
                        For c As Integer = 0 To .Columns.Count - 1
                            .Rows(i).Cells(c).Style.ForeColor = Color.Red
                            Not_Money += 1
                        Next
                    End If
                Next
                ' The red progress bar and label appear only when at least one row was painted
                ' red.
                If Not_Money > 0 Then
                    ProgressBar_Red.Visible = True
                    Lbl_Red.Visible = True
                Else
                    ProgressBar_Red.Visible = False
                    Lbl_Red.Visible = False
                End If
            End With
            'บวกรวม
            Dim Sumbill As Double = CDbl(Sum_Column_DataGridView(DataGridView1, 11))
            Dim Frm As String = "###,###,##0.00"
            With DataGridView1
                ' The row count equals the index the next added row gets: with 3 data rows the
                ' total lands at index 3.
                Dim i As Integer = .Rows.Count
                .Rows.Add()
                .Rows(i).Height = 25
                .Rows(i).Cells(10).Value = "ยอดรวม" 'รวม
                .Rows(i).Cells(10).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(i).Cells(11).Value = Format(Sumbill, Frm)
                .Rows(i).Cells(10).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                .Rows(i).Cells(11).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
            End With

        Catch ex As Exception
            ' Rows already added before the failure stay in the grid, with no total row.
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        Cursor.Current = Cursors.Default
    End Sub
End Class
