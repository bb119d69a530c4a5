''' <summary>
''' Maintains the car colour table (tb_Car_Color): it lists colours in ListView1, filters them by
''' search text or by the chosen brand, and adds, edits or deletes rows. Each row shows a 1-based
''' running number, then the brand, the colour and the row's LineID. LineID is the key for edit and
''' delete. Clicking a row copies its LineID into txt_Line_ID and its colour into the edit and
''' delete boxes. btn_Edit and btn_Delete then act on whatever txt_Line_ID holds. After a change the
''' list is rebuilt by Search_Data, and other open forms that show colours are refreshed when this
''' form closes.
''' </summary>
Public Class frm_Car_Color
    Private Sub frm_Car_Color_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' DropDownList lets the user pick a brand only from the loaded list, so inserts use brand
        ' names taken from tb_Car_Bran.
        Comb_Car_Bran.DropDownStyle = ComboBoxStyle.DropDownList
        M_cn.Sql = "select Car_Bran from tb_Car_Bran"
        M_cn.cmd_excuteComboBoxAndListBox(Comb_Car_Bran)
        ' The form opens showing every colour row, unfiltered.
        Call Reset_Listview()
    End Sub

    Private Sub txt_Search_TextChanged(sender As Object, e As EventArgs) Handles txt_Search.TextChanged
        ' The same text is matched against brand and colour with LIKE, after doubling single
        ' quotes; typing "Toy" builds '%Toy%' for both columns, and an empty box matches every
        ' non-null value.
        M_cn.Sql = String.Format("select * from tb_Car_Color where Car_Bran like '%{0}%' or Car_Color like '%{0}%'", txt_Search.Text.Replace("'", "''"))
        Dim dt As DataTable = M_cn.cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        For i As Integer = 0 To dt.Rows.Count - 1
            Dim str(5) As String
            ' The number is the item count before adding, so rows are numbered 1, 2, 3 in result
            ' order.
            str(0) = ListView1.Items.Count + 1
            str(1) = dt.Rows(i).Item("Car_Bran")
            str(2) = dt.Rows(i).Item("Car_Color")
            ' Column 3 holds the LineID, which ListView1_Click reads back through SubItems(3).
            str(3) = dt.Rows(i).Item("LineID")
            Dim lv As New ListViewItem(str)
            ListView1.Items.Add(lv)
        Next

        'สีเว้น สีขาว
        For j As Integer = 0 To ListView1.Items.Count - 2 Step 2
            Me.ListView1.Items(j).BackColor = Color.White
            Me.ListView1.Items(j + 1).BackColor = Color.LightYellow
        Next
    End Sub

    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        Call M_gn.PlaySoundEffect_Click()
        ' The colour box is checked first, then the brand, and focus moves to the first empty
        ' field.
        If txt_Ad_Car_Color.Text = "" Then
            M_cn.msg_error("กรุณา ใส่ข้อมูล สีรถยนต์ !", "ผิดพลาด")
            txt_Ad_Car_Color.Focus()
            Exit Sub
        End If

        If Comb_Car_Bran.Text = "" Then
            M_cn.msg_error("กรุณา ใส่ข้อมูล สีรถยนต์ !", "ผิดพลาด")
            Comb_Car_Bran.Focus()
            Exit Sub
        End If

        M_cn.connect()

        M_cn.Sql = "insert into tb_Car_Color values(@Car_Bran,@Car_Color)"
        ' An empty Swicht_ConnectionString_Control setting selects connection Cn; any other value
        ' selects Cn2. The same choice is made in btn_Edit_Click.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cn.cmd = New SqlClient.SqlCommand(M_cn.Sql, M_cn.Cn)
        Else
            M_cn.cmd = New SqlClient.SqlCommand(M_cn.Sql, M_cn.Cn2)
        End If

        M_cn.cmd.Parameters.Clear()
        M_cn.cmd.Parameters.AddWithValue("Car_Bran", Comb_Car_Bran.Text)
        M_cn.cmd.Parameters.AddWithValue("Car_Color", txt_Ad_Car_Color.Text)

        ' ExecuteNonQuery returns the number of affected rows, so 0 means nothing was inserted.
        If M_cn.cmd.ExecuteNonQuery() = 0 Then
            M_cn.msg_error("เพิ่มข้อมูล ไม่สำเร็จ !", "ผิดพลาด")
        Else
            ' Search_Data filters by the selected brand, so the refreshed list shows that brand's
            ' colours, including the new one.
            Call Search_Data()
            M_cn.msg_ok("เพิ่มข้อมูล สำเร็จ", "สำเร็จ")
            txt_Ad_Car_Color.Clear()
            txt_Ad_Car_Color.Focus()
        End If
    End Sub

    Friend Sub Reset_Listview()
        M_cn.Sql = "select * from tb_Car_Color"
        Dim dt As DataTable = M_cn.cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        For i As Integer = 0 To dt.Rows.Count - 1
            Dim str(5) As String
            str(0) = ListView1.Items.Count + 1
            str(1) = dt.Rows(i).Item("Car_Bran")
            str(2) = dt.Rows(i).Item("Car_Color")
            str(3) = dt.Rows(i).Item("LineID")
            Dim lv As New ListViewItem(str)
            ListView1.Items.Add(lv)
        Next

        'สีเว้น สีขาว
        For j As Integer = 0 To ListView1.Items.Count - 2 Step 2
            Me.ListView1.Items(j).BackColor = Color.White
            Me.ListView1.Items(j + 1).BackColor = Color.LightYellow
        Next
    End Sub

    Private Sub txt_Ad_Car_Bran_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Ad_Car_Color.KeyPress
        ' Chr(13) is Enter; marking it handled stops the text box from processing the key, and
        ' focus jumps to the matching button.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            btn_Save.Focus()
        End If
    End Sub

    Private Sub txt_Edit_Car_Bran_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Edit_Car_Color.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            btn_Edit.Focus()
        End If
    End Sub

    Private Sub btn_Edit_Click(sender As Object, e As EventArgs) Handles btn_Edit.Click
        Call M_gn.PlaySoundEffect_Click()
        If txt_Edit_Car_Color.Text = "" Then
            M_cn.msg_error("กรุณา ใส่ข้อมูล สีรถยนต์ !", "ผิดพลาด")
            txt_Edit_Car_Color.Focus()
            Exit Sub
        End If

        M_cn.connect()
        Try

            ' Only the colour changes; the brand of the row stays as stored, and the target row is
            ' whichever LineID the last list click placed in txt_Line_ID.
            M_cn.Sql = "Update tb_Car_Color Set Car_Color=@Car_Color where LineID=@LineID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cn.cmd = New SqlClient.SqlCommand(M_cn.Sql, M_cn.Cn)
            Else
                M_cn.cmd = New SqlClient.SqlCommand(M_cn.Sql, M_cn.Cn2)
            End If

            M_cn.cmd.Parameters.Clear()
            M_cn.cmd.Parameters.AddWithValue("Car_Color", txt_Edit_Car_Color.Text)
            M_cn.cmd.Parameters.AddWithValue("LineID", txt_Line_ID.Text)
            If M_cn.cmd.ExecuteNonQuery() = 0 Then
                M_cn.msg_error("แก้ไขข้อมูล ไม่สำเร็จ !", "ผิดพลาด")
                Exit Sub
            Else
                Call Search_Data()
                M_cn.msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
                txt_Search.Text = ""
                Comb_Car_Bran.Text = ""
                txt_Edit_Car_Color.Text = ""
                txt_Ad_Car_Color.Text = ""
                txt_Delete_Car_Color.Text = ""
                txt_Edit_Car_Color.Focus()
            End If
        Catch ex As Exception
            M_cn.msg_confirm("กรุณาเลือกยี่ห้อรถยนต์ที่ต้องการแก้ไข !", "แจ้งเตือน")
        End Try
    End Sub

    Private Sub ListView1_Click(sender As Object, e As EventArgs) Handles ListView1.Click
        Call M_gn.PlaySoundEffect_Click()
        Try
            ' FocusedItem is Nothing when the click lands on no row; any exception here
            ' clears the edit, delete and ID fields.
            Dim Focus_row1 As Integer = ListView1.FocusedItem.Index
            Dim LineID As String = Me.ListView1.Items(Focus_row1).SubItems(3).Text

            ' The row is fetched again by its LineID so that the edit fields take the stored
            ' values rather than the list text.
            M_cn.Sql = "select * from tb_Car_Color where LineID='" & LineID.Replace("'", "''") & "'"
            Dim dt As DataTable = M_cn.cmd_excuteTeDataTable
            ' If the query returns no row, Rows(0) throws and the Catch below clears the fields.
            txt_Edit_Car_Color.Text = dt.Rows(0).Item("Car_Color").ToString
            txt_Delete_Car_Color.Text = dt.Rows(0).Item("Car_Color").ToString
            txt_Line_ID.Text = dt.Rows(0).Item("LineID").ToString

            txt_Edit_Car_Color.Select()

        Catch ex As Exception
            txt_Edit_Car_Color.Text = ""
            txt_Delete_Car_Color.Text = ""
            txt_Line_ID.Text = ""
        End Try
        ' Focus goes back to the list whether or not the lookup succeeded.
        ListView1.Focus()
    End Sub

    Private Sub CheckButton1_Click_1(sender As Object, e As EventArgs) Handles CheckButton1.Click
        Call M_gn.PlaySoundEffect_Click()
        ' The reset reloads every row and empties all inputs, including txt_Line_ID, so a later
        ' edit or delete has no row to target until one is clicked.
        Call Reset_Listview()
        txt_Search.Text = ""
        Comb_Car_Bran.Text = ""
        txt_Edit_Car_Color.Text = ""
        txt_Ad_Car_Color.Text = ""
        txt_Delete_Car_Color.Text = ""
        txt_Line_ID.Text = ""
        txt_Search.Focus()
    End Sub

    Private Sub btn_Delete_Click(sender As Object, e As EventArgs) Handles btn_Delete.Click
        Call M_gn.PlaySoundEffect_Click()
        ' Answering No to the confirmation leaves the table untouched.
        If M_cn.confirm("คุณต้องการลบ สีรถยนต์   " & txt_Delete_Car_Color.Text & "  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        M_cn.Sql = "delete from tb_Car_Color where LineID = '" & txt_Line_ID.Text.Replace("'", "''") & "'"
        ' An empty txt_Line_ID matches no row, so the count is 0 and the error message asks the
        ' user to pick an item.
        If M_cn.cmd_excuteNonquery() = 0 Then
            M_cn.msg_error("ไม่สามารถลบข้อมูลได้ ! กรุณาเลือกรายการ ", "ผิดพลาด")
        Else
            M_gn.PlaySoundEffect_Delete()
            M_cn.msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
            txt_Search.Text = ""
            txt_Edit_Car_Color.Text = ""
            txt_Ad_Car_Color.Text = ""
            txt_Delete_Car_Color.Text = ""
            Call Search_Data()
            txt_Ad_Car_Color.Focus()
        End If
    End Sub

    Private Sub Comb_Car_Bran_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Comb_Car_Bran.SelectedIndexChanged
        ' Choosing a brand immediately narrows the list to that brand.
        Search_Data()
    End Sub

    Private Sub Search_Data()
        ' The brand text is also matched against the colour column, so colours whose names contain
        ' the brand text appear too.
        M_cn.Sql = String.Format("select * from tb_Car_Color where Car_Bran like '%{0}%' or Car_Color like '%{0}%'", Comb_Car_Bran.Text.Replace("'", "''"))
        Dim dt As DataTable = M_cn.cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        For i As Integer = 0 To dt.Rows.Count - 1
            Dim str(5) As String
            str(0) = ListView1.Items.Count + 1
            str(1) = dt.Rows(i).Item("Car_Bran")
            str(2) = dt.Rows(i).Item("Car_Color")
            str(3) = dt.Rows(i).Item("LineID")
            Dim lv As New ListViewItem(str)
            ListView1.Items.Add(lv)
        Next
        'สีเว้น สีขาว
        For j As Integer = 0 To ListView1.Items.Count - 2 Step 2
            Me.ListView1.Items(j).BackColor = Color.White
            Me.ListView1.Items(j + 1).BackColor = Color.LightYellow
        Next
        ' Focus ends on the add box so a new colour can be typed straight after filtering.
        txt_Ad_Car_Color.Focus()
    End Sub

    Private Sub frm_Car_Color_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Open forms that show colours are updated from the table on close, so additions and edits
        ' made here reach them without reopening them.
        If frm_Ad_New_Car.Visible = True Then
            M_cn.Sql = "select Car_Color from tb_Car_Color"
            ' The new-car colour combo is refilled with every colour, whatever the brand.
            M_cn.cmd_excuteComboBoxAndListBox(frm_Ad_New_Car.Comb_Car_New_Color)
        End If

        If frm_Car_Select_Color.Visible = True Then
            frm_Car_Select_Color.Search_Data()
        End If

    End Sub
End Class
