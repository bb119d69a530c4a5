''' <summary>
''' Maintains the list of default query items stored in TB_contac_Query_default and lets the user
''' add and delete entries through a grid. Get_datagridview fills the grid on load, and again after
''' each successful insert or delete, so the grid follows the table. btn_Save_Click rejects empty or
''' duplicate text before it inserts. Deleting takes two steps: clicking a cell in the "..." column
''' saves that row's RowsID and text in the form's fields and shows a context menu. That menu's
''' delete item, enabled only with permission "chk_65", then acts on the saved values.
''' </summary>
Public Class frm_contac_Query_default
    Dim Rows_ID, QR_Detail As String

    Private Sub frm_contac_Query_default_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Resources.Home_icon
        ' GroupBox1 is shown only when the user's division equals one of these two exact strings;
        ' any other value hides it.
        If M_permiss.Division = "กรรมการบริหาร" Or M_permiss.Division = "ผู้ช่วยกรรมการบริหาร" Then
            GroupBox1.Visible = True
        Else
            GroupBox1.Visible = False
        End If

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .Columns(0).Width = 50
            ' Column 2 holds RowsID, which the delete step needs but the user does not see.
            .Columns(2).Visible = False
        End With

        Get_datagridview()
    End Sub

    Private Sub frm_contac_Query_default_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub Txt_QR_Detail_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_QR_Detail.KeyPress
        ' Enter moves focus to the save button without saving; e.Handled stops the key from
        ' reaching the text box.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            btn_Save.Focus()
        End If
    End Sub

    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If Txt_QR_Detail.Text = "" Then
            M_cd.msg_confirm("กรุณาระบุรายการแบบสอบถาม !", "แจ้งเตือน")
            Exit Sub
        End If

        M_cd.connect()
        M_cd.Sql = "select count (*) from TB_contac_Query_default where QR_Detail=@QR_Detail"
        ' An empty setting selects connection Cn; any other value selects Cn2. The insert and
        ' delete use the same switch.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New System.Data.SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New System.Data.SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("QR_Detail", Txt_QR_Detail.Text)
        ' The match is on the exact stored text, so if one row already holds it, the count is 1
        ' and nothing is inserted.
        If Convert.ToInt32(M_cd.cmd.ExecuteScalar()) > 0 Then
            M_cd.msg_confirm("รายการ (" & Txt_QR_Detail.Text & ") มีอยู่แล้ว !", "แจ้งเตือน")
            Txt_QR_Detail.Focus()
            Txt_QR_Detail.SelectAll()
            Exit Sub
        End If

            'เพิ่ม
            M_cd.Sql = "insert into TB_contac_Query_default (QR_Detail) values(@QR_Detail)"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New System.Data.SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New System.Data.SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If
            M_cd.cmd.Parameters.Clear()
            M_cd.cmd.Parameters.AddWithValue("QR_Detail", Txt_QR_Detail.Text)
            Dim Rs As Integer = M_cd.cmd.ExecuteNonQuery()
            ' If no row was affected, the grid and text box keep their current state so the user
            ' can retry.
            If Rs = 0 Then
                M_cd.msg_confirm("บันทึกไม่สำเร็จ", "แจ้งเตือน")
                Exit Sub
            End If

            Get_datagridview()
            Clear_TextBox()
            Txt_QR_Detail.Focus()
            Txt_QR_Detail.SelectAll()

    End Sub

    Private Sub Clear_TextBox()
        Txt_QR_Detail.Text = ""
    End Sub

    Friend Sub Get_datagridview()
        ' The query is placed in M_cd.Sql before the call, which takes no arguments and reads it
        ' from there.
        M_cd.Sql = String.Format("SELECT * FROM TB_contac_Query_default Order by QR_Detail")
        Dim Dt As New DataTable
        Dt = M_cd.cmd_excuteTeDataTable()
        With DataGridView1
            ' The grid is cleared first so rows are rebuilt from scratch; index i is then the same
            ' in the grid and the table.
            .Rows.Clear()
            For i As Integer = 0 To Dt.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 28
                ' Cell 1 gets a display position starting at 1, so the first row after sorting by
                ' text shows 1 whatever its RowsID is.
                .Rows(i).Cells(1).Value = (i + 1)                                '1. ...,ลำดับ
                .Rows(i).Cells(2).Value = Dt.Rows(i).Item("RowsID").ToString     '2. RowsID,ลำดับ
                .Rows(i).Cells(3).Value = Dt.Rows(i).Item("QR_Detail").ToString  '3. รายการแบบสอบถาม
            Next
        End With
    End Sub

    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        Try
            With DataGridView1
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    ' These fields hold the last clicked row for Btn_Delete_Click; they keep their
                    ' values until another "..." cell is clicked.
                    Rows_ID = .Rows(e.RowIndex).Cells(2).Value
                    QR_Detail = .Rows(e.RowIndex).Cells(3).Value

                    Dim p As Point = New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip1.Show(p)
                End If
            End With
        Catch ex As Exception
            ' A header click gives RowIndex -1, which makes .Rows throw; the exception is dropped
            ' and no menu opens.
            Exit Sub
        End Try
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' The item starts disabled each time the menu opens and is enabled only when the
        ' permission check passes.
        Btn_Delete.Enabled = False
        Btn_Delete.Text = "ลบออก(กรรมการบริหาร)"
        If M_permiss.HasPermission("chk_65") Then
            Btn_Delete.Enabled = True
            Btn_Delete.Text = "ลบรายการออก"
        End If
    End Sub


    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        If M_cd.confirm("คุณต้องการลบข้อมูล (" & QR_Detail & ") " & vbCrLf & vbCrLf & "   ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
            Exit Sub
        End If

        ' The row is deleted by the RowsID saved at the last click, not by the grid's current
        ' selection.
        M_cd.Sql = "delete from TB_contac_Query_default where RowsID = @RowsID"
        M_cd.connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New System.Data.SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New System.Data.SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("RowsID", Rows_ID)
        Dim Rs As Integer = M_cd.cmd.ExecuteNonQuery()
        If Rs = 0 Then
            M_cd.msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
            Exit Sub
        End If

        ' The grid is reloaded before the success message, so the deleted row is already gone when
        ' the message appears.
        Get_datagridview()

        M_cd.msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
    End Sub

End Class
