' Lists contract-cancellation records in a grid, filtered by a date range, a customer search text
' and an approval status, and lets a user approve, reprint or delete a selected record through a
' context menu. Each query is placed in the shared Sql variable and then run by the parameterless
' cmd_excuteTeDataTable or cmd_excuteNonquery helpers. The id captured by a grid click in CL_ID is
' what every menu action later works on, so a row must be clicked before any menu item is used.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Data.OleDb
Public Class frm_Cancle_List
    '--อ้างอิงฟอร์ม
    Dim CL_ID As String
    Dim Cus_name As String
    ''' <summary>
    ''' Set to True before each load triggered by activation and reset to False only when
    ''' Get_Data_To_GridView1 finishes without an exception, so activations are ignored while a load
    ''' runs and after it fails.
    ''' </summary>
    Dim Skip_Next_Activated As Boolean = False
    Private Sub frm_Cancle_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.DisplayedCells
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .Columns(0).Width = 50
            .Columns(1).Width = 50
            .Columns(2).Width = 100
        End With

        ' The default range covers the whole current month.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)

        Combo_Status.Items.Clear()
        Combo_Status.Items.Add("รออนุมัติ")
        Combo_Status.Items.Add("อนุมัติ")
        Combo_Status.Items.Add("ทั้งหมด")
        ' Setting the text here does not query, because the combo is not focused; the first load
        ' happens in the Activated handler instead.
        Combo_Status.Text = "ทั้งหมด"

    End Sub


    ''' <summary>
    ''' This reloads every time the form gains focus, except after a failed load until one
    ''' succeeds, so the list refreshes after the approval dialog closes.
    ''' </summary>
    Private Sub frm_Cancle_List_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If Skip_Next_Activated Then Exit Sub
        ' The flag is raised before loading so that an activation arriving while the load is still
        ' running does not start a second one.
        Skip_Next_Activated = True
        Get_Data_To_GridView1()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub

    Private Sub Txt_Bil_ID_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' ChrW(13) is Enter; marking it handled keeps the key from reaching the text box, and the
        ' search runs.
        If e.KeyChar = ChrW(13) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Combo_Status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Status.SelectedIndexChanged
        ' Only a user's change reloads, since programmatic changes such as the one in Load happen
        ' while the combo is unfocused.
        If Combo_Status.Focused = True Then
            Get_Data_To_GridView1()
        End If
    End Sub

    Friend Sub Get_Data_To_GridView1()

        Try
            With DataGridView1

                ' "ทั้งหมด" means no status filter; the other branch adds CL_Status equal to the
                ' combo text. Because T5.CS_Search is tested in the WHERE clause, cancellations
                ' with no joined customer are excluded by both queries, since LIKE on NULL is not
                ' true.
                If Combo_Status.Text = "ทั้งหมด" Then
                    Sql = String.Format("SELECT    T1.RowsID, T1.CL_ID, Format(T1.CL_date,'dd MMMM yyyy','TH')as CL_DateTH , T1.Re_ID, T1.CL_Detail, T1.CL_Price, T1.CL_Remark,T1.CL_Status , T1.Cus_ID, T1.H_ID, T3.PJ_ID, T3.H_Name, T3.H_ad1, T3.H_ad2, T3.H_ad3, T3.H_ad4, T3.H_ad5, T3.H_ad6, T3.H_ad7, T3.H_Post_ID, T4.PJ_Name , T4.PJ_FM_Name, T5.CS_Name,T5.CS_Phone, T5.CS_Search, T3.H_Detail FROM     dbo.TB_Cancle_Bil AS T1 LEFT OUTER JOIN dbo.TB_Reservation AS T2 ON T1.Re_ID = T2.Re_ID LEFT OUTER JOIN dbo.TB_Home AS T3 ON T1.H_ID = T3.H_ID LEFT OUTER JOIN dbo.TB_Project AS T4 ON T3.PJ_ID = T4.PJ_ID LEFT OUTER JOIN dbo.TB_Customer AS T5 ON T1.Cus_ID = T5.CS_ID Where T1.CL_date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND T5.CS_Search Like '%" & txt_Search.Text.Replace("'", "''") & "%' ORDER BY T1.CL_Date, T4.PJ_Name,T3.H_Name ASC")
                Else
                    Sql = String.Format("SELECT    T1.RowsID, T1.CL_ID, Format(T1.CL_date,'dd MMMM yyyy','TH')as CL_DateTH , T1.Re_ID, T1.CL_Detail, T1.CL_Price, T1.CL_Remark,T1.CL_Status , T1.Cus_ID, T1.H_ID, T3.PJ_ID, T3.H_Name, T3.H_ad1, T3.H_ad2, T3.H_ad3, T3.H_ad4, T3.H_ad5, T3.H_ad6, T3.H_ad7, T3.H_Post_ID, T4.PJ_Name , T4.PJ_FM_Name, T5.CS_Name,T5.CS_Phone, T5.CS_Search, T3.H_Detail FROM     dbo.TB_Cancle_Bil AS T1 LEFT OUTER JOIN dbo.TB_Reservation AS T2 ON T1.Re_ID = T2.Re_ID LEFT OUTER JOIN dbo.TB_Home AS T3 ON T1.H_ID = T3.H_ID LEFT OUTER JOIN dbo.TB_Project AS T4 ON T3.PJ_ID = T4.PJ_ID LEFT OUTER JOIN dbo.TB_Customer AS T5 ON T1.Cus_ID = T5.CS_ID Where T1.CL_date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND T5.CS_Search Like '%" & txt_Search.Text.Replace("'", "''") & "%' AND T1.CL_Status='" & Combo_Status.Text.Replace("'", "''") & "' ORDER BY T1.CL_Date, T4.PJ_Name,T3.H_Name ASC")
                End If

                ' Reads the query just stored in Sql; the grid is cleared only after it returns,
                ' so a failed query leaves the old rows on screen.
                Dim Dt_Bil As DataTable = cmd_excuteTeDataTable()
                .Rows.Clear()
                For i As Integer = 0 To Dt_Bil.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 30
                    ' Column 1 holds a 1-based running number, and column 0 is left for the "..."
                    ' action column checked in CellContentClick.
                    .Rows(i).Cells(1).Value = i + 1
                    .Rows(i).Cells(2).Value = Dt_Bil.Rows(i)("CL_DateTH").ToString
                    .Rows(i).Cells(3).Value = Dt_Bil.Rows(i)("CL_ID").ToString
                    .Rows(i).Cells(4).Value = Dt_Bil.Rows(i)("PJ_Name").ToString       '   โครงการ
                    .Rows(i).Cells(5).Value = Dt_Bil.Rows(i)("H_Name").ToString       '   รหัสบ้าน
                    .Rows(i).Cells(6).Value = Dt_Bil.Rows(i)("H_Detail").ToString       '   ชนิดบ้าน
                    .Rows(i).Cells(7).Value = Dt_Bil.Rows(i)("Cus_ID").ToString       '   รหัสลูกค้า
                    .Rows(i).Cells(8).Value = Dt_Bil.Rows(i)("CS_Name").ToString       '   ชื่อลูกค้า
                    .Rows(i).Cells(9).Value = Dt_Bil.Rows(i)("CS_Phone").ToString       '   เบอร์โทร
                    ' CDbl needs a numeric price; a NULL CL_Price throws here and ends in the
                    ' Catch branch, leaving the grid partly filled.
                    .Rows(i).Cells(10).Value = CDbl(Dt_Bil.Rows(i)("CL_Price")).ToString("#,##0.00") '   ยอดเงิน
                    .Rows(i).Cells(11).Value = Dt_Bil.Rows(i)("CL_Detail").ToString       '   เหตุผลการยกเลิก
                    .Rows(i).Cells(12).Value = Dt_Bil.Rows(i)("CL_Remark").ToString       '   หมายเหตุ
                    .Rows(i).Cells(13).Value = Dt_Bil.Rows(i)("CL_Status").ToString       '   สถานะ

                    ' Pending records ("รออนุมัติ") are drawn in red across every column.
                    If Dt_Bil.Rows(i)("CL_Status").ToString = "รออนุมัติ" Then
                        For C = 0 To .Columns.Count - 1
                            .Rows(i).Cells(C).Style.ForeColor = Color.Red
                        Next
                    End If


                Next

                ' The total is taken from column 10 after all data rows are filled, and the total
                ' row is appended even when the query returns no rows.
                Dim sum As Double = Sum_Column_DataGridView(DataGridView1, 10)
                Dim formatText As String = "###,###,##0.00"

                Dim rownum As Integer = 0
                With DataGridView1
                    ' Rows.Count before the Add is the index the new total row receives.
                    rownum = .Rows.Count
                    .Rows.Add()
                    .Rows(rownum).Height = 25
                    .Rows(rownum).Cells(9).Value = "ยอดรวม"
                    .Rows(rownum).Cells(9).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Rows(rownum).Cells(10).Value = Format(sum, formatText)
                    .Rows(rownum).Cells(9).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                    .Rows(rownum).Cells(10).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                End With

            End With
            ' Only a complete load re-enables the reload on the next activation.
            Skip_Next_Activated = False
        Catch ex As Exception
            ' Keeps activations suppressed after a failure until a search, Enter or status change
            ' loads successfully.
            Skip_Next_Activated = True
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try

        Cursor.Current = Cursors.Default
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try
            With DataGridView1
                ' Only the "..." column acts; any exception, such as a header click with row index
                ' -1, is swallowed by the empty Catch.
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    ' These fields are what the context menu, reprint, approval and delete
                    ' handlers read later.
                    CL_ID = .Rows(e.RowIndex).Cells(3).Value
                    Cus_name = .Rows(e.RowIndex).Cells(8).Value
                    '--กรณี ไม่มีการยกเลิก
                    If .Rows(e.RowIndex).Cells(6).Value <> "" Then
                        Dim Position As New Point(MousePosition.X, MousePosition.Y)
                        ContextMenuStrip1.Show(Position)
                    End If
                End If
            End With

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening

        Btn_Open_Confrim.Text = "2. อนุมัติการยกเลิก"
        Btn_Delete.Text = "3. ลบออก"

        ' Both actions start disabled and are enabled only for users holding the "chk_21"
        ' permission.
        Btn_Open_Confrim.Enabled = False
        Btn_Delete.Enabled = False

        If HasPermission("chk_21") = True Then

            ' Reads the record's current Re_ID from the database rather than from the grid, so the
            ' menu reflects changes made since the last reload.
            Sql = String.Format("SELECT Re_ID FROM TB_Cancle_Bil Where CL_ID='" & Replace(CL_ID, "'", "''") & "'")
            Dim Dt_Cancle_Bil As DataTable = cmd_excuteTeDataTable()
            '---กรณีอนุมัติแล้ว
            If Dt_Cancle_Bil.Rows(0)("Re_ID").ToString = "" Then
                Btn_Open_Confrim.Text = "2. อนุมัติการยกเลิก(อนุมัติแล้วสามารถลบได้)"
                Btn_Open_Confrim.Enabled = False
                Btn_Delete.Text = "3. ลบออก"
                Btn_Delete.Enabled = True

            Else
                Btn_Open_Confrim.Text = "2. อนุมัติการยกเลิก"
                Btn_Open_Confrim.Enabled = True
            End If

        Else
            Btn_Open_Confrim.Text = "2. อนุมัติการยกเลิก(จำกัดสิทธิ์)"
            Btn_Delete.Text = "3. ลบออก(จำกัดสิทธิ์)"
            Btn_Open_Confrim.Enabled = False
            Btn_Delete.Enabled = False
        End If

    End Sub

    Private Sub Btn_Re_Print_Click(sender As Object, e As EventArgs) Handles Btn_Re_Print.Click
        ' Uses the CL_ID captured by the most recent "..." click.
        Fuc_Print_CL_Bil(CL_ID)
    End Sub

    Private Sub Btn_Open_Confrim_Click(sender As Object, e As EventArgs) Handles Btn_Open_Confrim.Click

        Cursor.Current = Cursors.WaitCursor

        ' Unlike the list query, home and customer are joined through the reservation (T2.Home_ID,
        ' T2.Cus_ID), so a record without a matching reservation yields blank home and customer
        ' fields.
        Sql = String.Format("SELECT  T1.RowsID, T1.CL_ID,T1.CL_date, Format(T1.CL_date,'dd MMMM yyyy','TH')as CL_DateTH , T1.Re_ID, T1.CL_Detail, T1.CL_Price, T1.CL_Remark, T2.Cus_ID, T2.Home_ID, T3.PJ_ID, T3.H_Name, T3.H_ad1, T3.H_ad2, T3.H_ad3, T3.H_ad4, T3.H_ad5, T3.H_ad6, T3.H_ad7, T3.H_Post_ID, T4.PJ_Name , T4.PJ_FM_Name, T5.CS_Name, T5.CS_Phone, T5.CS_Email, T5.CS_ad1, T5.CS_ad2, T5.CS_ad3, T5.CS_ad4, T5.CS_ad5, T5.CS_ad6, T5.CS_ad7, T5.CS_Post_ID, T5.CS_Search, T3.H_Detail FROM     dbo.TB_Cancle_Bil AS T1 LEFT OUTER JOIN dbo.TB_Reservation AS T2 ON T1.Re_ID = T2.Re_ID LEFT OUTER JOIN dbo.TB_Home AS T3 ON T2.Home_ID = T3.H_ID LEFT OUTER JOIN dbo.TB_Project AS T4 ON T3.PJ_ID = T4.PJ_ID LEFT OUTER JOIN dbo.TB_Customer AS T5 ON T2.Cus_ID = T5.CS_ID  Where T1.CL_ID='" & Replace(CL_ID, "'", "''") & "'")
        Dim Dt_Bil As DataTable = cmd_excuteTeDataTable()

        With frm_Cancle_ad
            .Txt_Project_Name.Text = Dt_Bil.Rows(0)("PJ_Name").ToString
            .Txt_Home_ID.Text = Dt_Bil.Rows(0)("Home_ID").ToString
            .Txt_CL_ID.Text = Dt_Bil.Rows(0)("CL_ID").ToString
            .Lbl_Re_ID.Text = Dt_Bil.Rows(0)("Re_ID").ToString
            .Txt_Home_Name.Text = Dt_Bil.Rows(0)("H_Name").ToString
            ' Address parts are joined with single spaces, so empty parts leave extra spaces.
            .Txt_Home_add.Text = Dt_Bil.Rows(0)("H_ad1").ToString & " " & Dt_Bil.Rows(0)("H_ad2").ToString & " " & Dt_Bil.Rows(0)("H_ad3").ToString & " " & Dt_Bil.Rows(0)("H_ad4").ToString & " " & Dt_Bil.Rows(0)("H_ad5").ToString & " " & Dt_Bil.Rows(0)("H_ad6").ToString & " " & Dt_Bil.Rows(0)("H_ad7").ToString & " " & Dt_Bil.Rows(0)("H_Post_ID").ToString
            .Txt_Cus_ID.Text = Dt_Bil.Rows(0)("Cus_ID").ToString
            .Txt_Cus_Name.Text = Dt_Bil.Rows(0)("CS_Name").ToString
            .Txt_Cus_add.Text = Dt_Bil.Rows(0)("CS_ad1").ToString & " " & Dt_Bil.Rows(0)("CS_ad2").ToString & " " & Dt_Bil.Rows(0)("CS_ad3").ToString & " " & Dt_Bil.Rows(0)("CS_ad4").ToString & " " & Dt_Bil.Rows(0)("CS_ad5").ToString & " " & Dt_Bil.Rows(0)("CS_ad6").ToString & " " & Dt_Bil.Rows(0)("CS_ad7").ToString & " " & Dt_Bil.Rows(0)("CS_Post_ID").ToString
            ' Goes through the string form of CL_date, which CDate parses using the current
            ' culture.
            .DateTimePicker1.Value = CDate(Dt_Bil.Rows(0)("CL_date").ToString)
            .Txt_Cancle_Detail.Text = Dt_Bil.Rows(0)("CL_Detail").ToString
            .Txt_Price_Cancle.Text = CDbl(Dt_Bil.Rows(0)("CL_Price")).ToString("#,##0.00")
            .txt_Remark.Text = Dt_Bil.Rows(0)("CL_Remark").ToString
            .btn_Save.Text = "อนุมัติการยกเลิก"
            .btn_Save.ForeColor = Color.Blue
            ' Modal; when it closes this form is activated again and the Activated handler reloads
            ' the list if the last load succeeded.
            .ShowDialog()
        End With

    End Sub

    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        ' A "No" answer leaves everything unchanged.
        If confirm("คุณต้องการลบใบขอยกเลิกสัญญา (" & CL_ID & ")   ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
        Cursor.Current = Cursors.WaitCursor

        Sql = "delete FROM TB_Cancle_Bil Where CL_ID='" & Replace(CL_ID, "'", "''") & "'"
        ' Zero affected rows is reported as a failure; otherwise the grid is reloaded before the
        ' success message.
        If cmd_excuteNonquery() = 0 Then
            msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
        Else
            PlaySoundEffect_Delete()
            Get_Data_To_GridView1()
            msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
        End If

    End Sub

End Class
