' Lists throw-away bills dated within the two pickers' range in DataGridView1 and lets the user
' open, edit or delete one bill in frm_Throw_away_ad. Each query is built into the shared Sql
' variable and then run by cmd_excuteTeDataTable or cmd_excuteNonquery, so Sql is set just before
' each call. Clicking the "..." column on a bill row stores its id in Throw_id and opens
' ContextMenuStrip1. The menu's edit and delete items then act on that id. Both items are enabled
' only when the user's Chk_5 flag, read once at load, is "1".
Imports DevExpress.XtraEditors

Public Class frm_Throw_away_lis
    ''' <summary>
    ''' Permission flag copied from the logged-in user's account row at load.
    ''' ContextMenuStrip1_Opening compares it with "1".
    ''' </summary>
    Dim Chk_5 As String
    Private Sub frm_Throw_away_lis_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            ' Column 1 gets the running row number. Column 0 is never filled by the loader.
            .Columns(0).Width = 50
            .Columns(1).Width = 50
        End With
        Sql = "select * from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
        Dim Dt_5 As DataTable = cmd_excuteTeDataTable()
        ' Rows(0) is read without a check, so an empty result for the username throws here.
        Chk_5 = Dt_5.Rows(0)("Chk_5").ToString
        Get_Data_To_GridView1()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub
    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                ' The CTE sums P_Qtyout per Bil_ID. The left join with isnull keeps bills with no
                ' detail rows at 0. For example, detail rows of 3 and 2.5 give 5.5, shown as
                ' "5.50".
                Sql = String.Format("with cte as (select Bil_ID ,SUM(P_Qtyout) Throw_P_Qtyout from TB_In_Out_Sub group by Bil_ID)" & vbCrLf &
                            "SELECT T1.*, isnull(T2.Throw_P_Qtyout,0) Throw_P_Qtyout From TB_Throw_away T1 Left join cte T2 ON T1.Throw_id=T2.Bil_ID Where T1.Throw_date Between '" &
                            GetdateStart(DateTimePicker1.Value) & "' AND '" &
                            GetdateStart(DateTimePicker2.Value) & "' ORDER BY T1.Throw_date ASC")
                Dim Dt_Product As DataTable = cmd_excuteTeDataTable()
                ' The grid is cleared before refilling. When no bill matches, it stays empty and
                ' no totals row is added.
                .Rows.Clear()
                If Dt_Product.Rows.Count > 0 Then
                    For i As Integer = 0 To Dt_Product.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 25
                        .Rows(i).Cells(1).Value = i + 1
                        .Rows(i).Cells(2).Value = Format(Dt_Product.Rows(i)("Throw_date"), "dd MMM yy").ToString
                        .Rows(i).Cells(3).Value = Dt_Product.Rows(i)("Throw_id").ToString
                        .Rows(i).Cells(4).Value = CDbl(Dt_Product.Rows(i)("Throw_P_Qtyout")).ToString("#,##0.00")
                        .Rows(i).Cells(5).Value = Dt_Product.Rows(i)("Throw_remark").ToString
                    Next
                    ' This is summed before the totals row is added, so the total does not count
                    ' itself.
                    Dim sum1 As Double = CDbl(Sum_Column_DataGridView(DataGridView1, 4))
                    Dim Fmt1 As String = "#,##0.00"
                    ' Rows.Count is taken before Rows.Add, so idx is the index of the row about to
                    ' be added.
                    Dim idx As Integer = .Rows.Count
                    .Rows.Add(1)
                    .Rows(idx).Height = 25
                    ' The totals row leaves cell 2 empty. CellClick relies on this to show no menu
                    ' for it.
                    .Rows(idx).Cells(3).Value = "ยอดรวม"
                    .Rows(idx).Cells(3).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Rows(idx).Cells(4).Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                    .Rows(idx).Cells(4).Value = Format(sum1, Fmt1)
                    For i As Integer = 1 To .Columns.Count - 1
                        .Rows(idx).Cells(i).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                    Next
                End If
            End With
        Catch ex As Exception
            ' The cursor is reset after the Try on both the success and the error path.
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open.Click
        ' A new bill gets a generated id and an editable id box. Get_Dat_Listview disables the
        ' same box for an existing bill.
        With frm_Throw_away_ad
            .genarate_ID_Auto()
            .Txt_Thr_Bil_ID.Enabled = True
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Holds the id of the last bill clicked. Btn_Delete_Click and Get_Dat_Listview read it.
    ''' </summary>
    Dim Throw_id As String
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView1
                Dim CountRowDatagrid As Integer = .Rows.Count
                ' Only the column whose header text is "..." reacts to clicks.
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    Throw_id = .Rows(e.RowIndex).Cells(3).Value
                    ' The menu opens only on rows with a date in cell 2, which excludes the totals
                    ' row.
                    If .Rows(e.RowIndex).Cells(2).Value <> "" Then
                        Dim p As New Point(MousePosition.X, MousePosition.Y)
                        ContextMenuStrip1.Show(p)
                    End If
                End If
            End With
        End If
    End Sub

    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        If confirm("คุณต้องการลบบิล (" & Throw_id & ") " & vbNewLine & vbNewLine & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        ' Detail rows are deleted before the bill itself. If deleting them fails, the bill row is
        ' left in place; a bill with no detail rows is deleted too.
        Sql = "delete from TB_In_Out_Sub where Bil_ID = '" & Replace(Throw_id, "'", "''") & "'"
        ' A -1 result is treated as failure and stops before the header delete.
        If cmd_excuteNonquery() = -1 Then
            msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
            Exit Sub
        End If
        Sql = "delete from TB_Throw_away where Throw_id = '" & Replace(Throw_id, "'", "''") & "'"
        ' When no header row is deleted, the method returns with no message and no grid refresh.
        If cmd_excuteNonquery() = 0 Then
            Exit Sub
        End If
        Get_Data_To_GridView1()
        msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
    End Sub

    ''' <summary>
    ''' Opens the selected bill for editing.
    ''' </summary>
    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Edit.Click
        Get_Dat_Listview()
    End Sub
    Private Sub Get_Dat_Listview()
        Cursor.Current = Cursors.WaitCursor
        With frm_Throw_away_ad
            Sql = "SELECT * From TB_Throw_away  Where Throw_id='" & Replace(Throw_id, "'", "''") & "'"
            Dim Dt_Check_IN_OUT As DataTable = cmd_excuteTeDataTable()
            ' The header is read outside the Try, so an id with no header row throws here before
            ' the error message below.
            .DateTimePicker1.Value = CDate(Dt_Check_IN_OUT.Rows(0)("Throw_date").ToString)
            .Txt_Thr_Bil_ID.Text = Dt_Check_IN_OUT.Rows(0)("Throw_id").ToString
            .Txt_Thr_Bil_ID.Enabled = False
            .Txt_Remark.Text = Dt_Check_IN_OUT.Rows(0)("Throw_remark").ToString
            Try
                Sql = "SELECT Format(TB_In_Out_Sub.P_dateEnd,'yyyy-MM-dd','TH')as P_dateEndTH,* From TB_In_Out_Sub inner join TB_Product ON TB_In_Out_Sub.P_ID=TB_Product.P_ID Where TB_In_Out_Sub.Bil_ID='" & Replace(Throw_id, "'", "''") & "'"
                Dim Dt_Sub As DataTable = cmd_excuteTeDataTable()
                .ListView1.Items.Clear()
                For I As Integer = 0 To Dt_Sub.Rows.Count - 1
                    Dim arr1(10) As String
                    arr1(0) = CStr(.ListView1.Items.Count + 1)
                    arr1(1) = Dt_Sub.Rows(I)("P_ID").ToString
                    arr1(2) = Dt_Sub.Rows(I)("P_Name").ToString
                    arr1(3) = Dt_Sub.Rows(I)("P_Location").ToString
                    arr1(4) = Dt_Sub.Rows(I)("P_Storage").ToString
                    arr1(5) = CDbl(Dt_Sub.Rows(I)("P_Qtyout")).ToString("#,##0.00")
                    arr1(6) = Dt_Sub.Rows(I)("P_Unit").ToString
                    arr1(7) = Dt_Sub.Rows(I)("P_Lotid").ToString
                    arr1(8) = CDbl(Dt_Sub.Rows(I)("P_PriceS")).ToString("#,##0.00")
                    arr1(9) = CDbl(Dt_Sub.Rows(I)("P_T_PriceS")).ToString("#,##0.00")
                    Dim itm As New ListViewItem(arr1)
                    .ListView1.Items.Add(itm)
                Next
                For I As Integer = 0 To .ListView1.Items.Count - 2 Step 2
                    .ListView1.Items(I).BackColor = Color.White
                    .ListView1.Items(I + 1).BackColor = Color.LightYellow
                Next
                .Calcultor_Total()
            Catch ex As Exception
                msg_error("โหลดข้อมูลผิดพลาด ! " & ex.Message, "ผิดพลาด")
                ' On failure the dialog's fields are cleared and the dialog is not shown.
                .Clear_Textbox()
                Cursor.Current = Cursors.Default
                Exit Sub
            End Try
            ' The save button is relabelled in red so the dialog is in edit mode for this bill.
            .btn_Save.Text = "แก้ใขข้อมูล"
            .btn_Save.ForeColor = Color.Red
            .ShowDialog()
        End With
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Btn_Edit.Text = "1. แก้ไขบิล"
        Btn_Delete.Text = "2. ลบออก"
        ' Any value other than "1", including empty, leaves both items disabled and relabelled.
        If Chk_5 = "1" Then
            Btn_Edit.Enabled = True
            Btn_Delete.Enabled = True
            Exit Sub
        End If
        Btn_Edit.Text = "1. แก้ไขบิล(จำกัดสิทธิ์)"
        Btn_Delete.Text = "2. ลบออก(จำกัดสิทธิ์)"
        Btn_Edit.Enabled = False
        Btn_Delete.Enabled = False
    End Sub
End Class
