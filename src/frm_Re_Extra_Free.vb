' Keeps a list of named, priced items in TB_Re_Extra_Free and lets the user copy some of them into
' the grid on frm_Reservation_ad. Get_datagridview rebuilds the local grid from a LIKE search on
' SearchControl1. It runs on load, after each insert and delete, and on each search change.
' Clicking a "..." cell saves that row's RowsID and name in form fields, and the context-menu
' delete then uses them. Adding copies the checked rows into the reservation grid, has that form
' recompute its total, then closes this form.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls

Public Class frm_Re_Extra_Free
    Private Sub frm_Re_Extra_Free_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = My.Resources.Home_icon

        ' The entry panel is shown only for the manager division or the two listed
        ' classifications.
        If Division = "ผู้จัดการ" Or Classified = "หัวหน้าควบคุมงาน" Or Classified = "admin" Then
            GroupBox1.Visible = True
        Else
            GroupBox1.Visible = False
        End If

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter '//จัดกทั้งหมด
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

            ' Column 0 keeps a fixed 50 width while the other columns share the remaining space.
            .Columns(0).Width = 50
        End With

        Get_datagridview()
    End Sub

    Private Sub Txt_Prd_name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Prd_name.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True '//ปิดเสียงติ๊ง
            Txt_Prd_Price.Focus() : Txt_Prd_Price.SelectAll()
        End If
    End Sub

    Private Sub Txt_Prd_Price_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Prd_Price.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True '//ปิดเสียงติ๊ง
            btn_Save.Focus()
        End If
    End Sub

    Private Sub Txt_Prd_Price_Leave(sender As Object, e As EventArgs) Handles Txt_Prd_Price.Leave
        If IsNumeric(Txt_Prd_Price.Text) Then
            ' The text is converted implicitly and reformatted, so "1500" becomes "1,500.00".
            Dim PriceD As Double = Txt_Prd_Price.Text
            Txt_Prd_Price.Text = PriceD.ToString("#,##0.00")
        Else
            ' A non-numeric price puts focus back on the price box before the warning is shown.
            Txt_Prd_Price.Focus() : Txt_Prd_Price.SelectAll()
            msg_confirm("กรุณาระบุราคา ให้ถูกต้อง !", "แจ้งเตือน") : Exit Sub
        End If
    End Sub

    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If Txt_Prd_name.Text = "" Then
            msg_confirm("กรุณาระบุชื่อสินค้า !", "แจ้งเตือน") : Exit Sub
        End If

        If Not IsNumeric(Txt_Prd_Price.Text) Then
            Txt_Prd_Price.Focus() : Txt_Prd_Price.SelectAll()
            msg_confirm("กรุณาระบุราคา ให้ถูกต้อง !", "แจ้งเตือน") : Exit Sub
        End If

        ' This is a duplicate-name check. Doubling single quotes keeps a name such as O'Neil from
        ' breaking the literal.
        Sql = "select count (*) from TB_Re_Extra_Free where Prd_Name='" & Replace(Txt_Prd_name.Text, "'", "''") & "'"
        If cmd_excuteScalar() > 0 Then
            msg_confirm("ชื่อสินค้านี้มีอยู่แล้ว !", "แจ้งเตือน") : Txt_Prd_name.Select() : Exit Sub
        End If

        connect()
        Dim c As Integer
        Sql = "insert into TB_Re_Extra_Free (Prd_Name,Prd_Price) values(@Prd_Name,@Prd_Price)"

        ' The connection setting decides whether the insert runs on Cn or on Cn2.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Prd_Name", Txt_Prd_name.Text)
        ' CDbl accepts the grouped text left by the Leave handler, so "1,500.00" is stored as
        ' 1500.
        cmd.Parameters.AddWithValue("Prd_Price", CDbl(Txt_Prd_Price.Text))

        c = cmd.ExecuteNonQuery()
        If c = 0 Then
            msg_confirm("บันทึกไม่สำเร็จ", "แจ้งเตือน")
        Else
            Get_datagridview()

            ' After a save, the price is reset and focus goes back to the name box for the next
            ' entry.
            Txt_Prd_Price.Text = "0.00"
            Txt_Prd_name.Focus() : Txt_Prd_name.SelectAll()
        End If

    End Sub

    Private Sub SearchControl1_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl1.KeyUp
        Get_datagridview()
    End Sub

    Private Sub SearchControl1_ButtonPressed(sender As Object, e As ButtonPressedEventArgs) Handles SearchControl1.ButtonPressed
        SearchControl1.Text = ""
        Get_datagridview()
    End Sub

    Friend Sub Get_datagridview()
        ' An empty search produces '%%', which matches every row. Cells 1 to 4 get a running
        ' number, RowsID, name and formatted price. Column 5 is left for the user's checkbox.
        Sql = "SELECT * FROM TB_Re_Extra_Free Where Prd_Name Like '%" & Replace(SearchControl1.Text, "'", "''") & "%' Order by Prd_Name"
        Dim _Dt As DataTable = cmd_excuteTeDataTable()
        With DataGridView1
            .Rows.Clear()
            For i As Integer = 0 To _Dt.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 28
                .Rows(i).Cells(1).Value = i + 1
                .Rows(i).Cells(2).Value = _Dt.Rows(i).Item("RowsID").ToString
                .Rows(i).Cells(3).Value = _Dt.Rows(i).Item("Prd_Name").ToString
                .Rows(i).Cells(4).Value = CDbl(_Dt.Rows(i).Item("Prd_Price")).ToString("#,##0.00")
            Next

        End With
    End Sub

    ''' <summary>
    ''' These fields are set by the "..." click and read by Btn_Delete_Click. Delete therefore acts
    ''' on the last row clicked.
    ''' </summary>
    Dim Rows_ID, Prd_Name As String

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try
            With DataGridView1
                ' The action column is found by its header text, not by its index.
                Dim colNumber = .Columns(e.ColumnIndex).HeaderText

                If colNumber = "..." Then
                    Rows_ID = .Rows(e.RowIndex).Cells(2).Value
                    Prd_Name = .Rows(e.RowIndex).Cells(3).Value

                    Dim pos As New Point(MousePosition.X, MousePosition.Y)
                    ' The menu opens at the cursor instead of at the cell.
                    ContextMenuStrip1.Show(pos)
                End If

            End With
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Delete starts disabled with a restricted label and is enabled only when permission
        ' chk_65 is held.
        Btn_Delete.Text = "1. ลบออก(จำกัดสิทธ์)"
        Btn_Delete.Enabled = False

        If HasPermission("chk_65") Then
            Btn_Delete.Enabled = True
            Btn_Delete.Text = "1. ลบออก"
        End If
    End Sub

    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        If confirm("คุณต้องการลบข้อมูล (" & Prd_Name & ") " & vbNewLine & vbNewLine & "   ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub

        ' Deletes the record whose RowsID was saved by the last "..." click.
        Sql = "delete from TB_Re_Extra_Free where RowsID = '" & Replace(Rows_ID, "'", "''") & "'"
        Dim c As Integer = cmd_excuteNonquery()
        If c = 0 Then msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด") : Exit Sub

        msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
        Get_datagridview()
    End Sub

    Private Sub Btn_ad_Free_Click(sender As Object, e As EventArgs) Handles Btn_ad_Free.Click
        Dim _ChkCount As Integer = 0
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            ' The first pass only counts checked rows, so nothing is copied when none are checked.
            If DataGridView1.Rows(i).Cells(5).Value = True Then _ChkCount += 1
        Next

        If _ChkCount = 0 Then msg_confirm("กรุณาเช็คบ็อกเลือกรายการ !", "แจ้งเตือน") : Exit Sub

        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).Cells(5).Value = True Then
                With frm_Reservation_ad.DataGridView1
                    ' n is read before Add, so the new row's index is n. With 3 existing rows, the
                    ' new row is index 3 and is numbered 4.
                    Dim n = .Rows.Count
                    .Rows.Add()
                    .Rows(n).Height = 25
                    .Rows(n).Cells(2).Value = (n + 1)
                    .Rows(n).Cells(3).Value = True
                    .Rows(n).Cells(4).Value = DataGridView1.Rows(i).Cells(3).Value
                    ' The formatted price text is parsed and formatted again, so "1,500.00" stays
                    ' "1,500.00".
                    .Rows(n).Cells(5).Value = CDbl(DataGridView1.Rows(i).Cells(4).Value).ToString("#,##0.00")
                End With
            End If
        Next

        ' The total is recomputed once, after all checked rows have been appended.
        frm_Reservation_ad.Datagridview_Sum_Price()

        Me.Close()
    End Sub

End Class
