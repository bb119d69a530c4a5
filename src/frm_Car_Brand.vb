''' <summary>
''' Maintains the car brands stored in tb_Car_Bran, letting the user search, add, rename and delete
''' them from one form. Each action sets the shared M_cn.Sql or M_cn.cmd before running, then calls
''' Reset_Listview to reload the list and clear the input boxes. Clicking a row fills the edit,
''' delete and LineID boxes, and rename and delete work from those values, so a row must be picked
''' first. A rename also rewrites matching brand names in tb_Car_Model, and closing the form
''' refreshes brand lists on two other forms if they are open.
''' </summary>
Public Class frm_Car_Brand
#Region "โหลดฟอร์ม  <<<<<<    >>>>>>"
    Private Sub frm_Car_Brand_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Reset_Listview()
    End Sub
#End Region
#Region "ค้นหา"
    Private Sub txt_Search_TextChanged(sender As Object, e As EventArgs) Handles txt_Search.TextChanged
        ' Matches the typed text anywhere in the brand name; single quotes are doubled so a name
        ' such as O'Neil stays inside the literal, and an empty box matches every row.
        M_cn.Sql = String.Format("select * from tb_Car_Bran where Car_Bran like '%{0}%'", Replace(txt_Search.Text, "'", "''"))
        Dim dt As New DataTable
        dt = M_cn.cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        For i = 0 To dt.Rows.Count - 1
            Dim sa(17) As String
            ' Column 0 holds a 1-based running row number, not a database key; only the first two
            ' of the 18 slots are filled.
            sa(0) = ListView1.Items.Count + 1
            sa(1) = dt.Rows(i)("Car_Bran")
            Dim lvt As New ListViewItem(sa)
            ListView1.Items.Add(lvt)
        Next
        ' Colours rows in pairs; with five rows i takes 0 and 2, colouring rows 0 to 3 while row 4
        ' keeps its default colour.
        For i = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(i).BackColor = Color.White
            ListView1.Items(i + 1).BackColor = Color.LightYellow
        Next
    End Sub
#End Region
#Region "เพิ่มข้อมูล ยี่ห้อรถยนต์"
    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        M_gn.PlaySoundEffect_Click()

        If txt_Ad_Car_Bran.Text = "" Then
            M_cn.msg_error("กรุณา ใส่ข้อมูล ชื่อยี่ห้อรถยนต์ !", "ผิดพลาด")
            txt_Ad_Car_Bran.Focus()
            Exit Sub
        End If

        ' Rejects an exact duplicate name before inserting, by comparing the returned count with
        ' zero.
        M_cn.Sql = "select count (*) from tb_Car_Bran where Car_Bran='" & Replace(txt_Ad_Car_Bran.Text, "'", "''") & "'"
        If M_cn.cmd_excuteScalar > 0 Then
            M_cn.msg_error(" รายการนี้มีแล้ว Car_Bran ซ้ำ !", "ผิดพลาด")
            txt_Ad_Car_Bran.Select()
            Exit Sub
        End If

        M_cn.connect()
        M_cn.Sql = "insert into tb_car_Bran values(@Car_Bran)"
        ' An empty setting selects connection Cn and any other value selects Cn2; the same switch
        ' appears before every parameterised command in this form.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cn.cmd = New SqlClient.SqlCommand(M_cn.Sql, M_cn.Cn)
        Else
            M_cn.cmd = New SqlClient.SqlCommand(M_cn.Sql, M_cn.Cn2)
        End If

        M_cn.cmd.Parameters.Clear()
        M_cn.cmd.Parameters.AddWithValue("Car_Bran", txt_Ad_Car_Bran.Text)
        ' A zero row count is reported as a failure; on success the list is reloaded so the new
        ' brand shows.
        If M_cn.cmd.ExecuteNonQuery = 0 Then
            M_cn.msg_error("เพิ่มข้อมูล ไม่สำเร็จ !", "ผิดพลาด")
        Else

            M_cn.msg_ok("เพิ่มข้อมูล สำเร็จ", "สำเร็จ")
            txt_Ad_Car_Bran.Text = ""
            txt_Ad_Car_Bran.Focus()
            Reset_Listview()
        End If
    End Sub
    Friend Sub Reset_Listview()
        M_cn.Sql = "select * from tb_Car_Bran"
        Dim dt As New DataTable
        dt = M_cn.cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        For i = 0 To dt.Rows.Count - 1
            Dim sa(17) As String
            sa(0) = ListView1.Items.Count + 1
            sa(1) = dt.Rows(i)("Car_Bran")
            Dim lvt As New ListViewItem(sa)
            ListView1.Items.Add(lvt)
        Next
        For i = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(i).BackColor = Color.White
            ListView1.Items(i + 1).BackColor = Color.LightYellow
        Next
        ' All three name boxes are cleared here, so callers must read them before calling this.
        ' txt_Line_ID is cleared as well.
        txt_Ad_Car_Bran.Clear()
        txt_Edit_Car_Bran.Clear()
        txt_Delete_Car_Bran.Clear()
        txt_Line_ID.Clear()
    End Sub
    Private Sub txt_Ad_Car_Brand_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Ad_Car_Bran.KeyPress
        ' Enter is swallowed and moves focus to the save button, so a second Enter triggers the
        ' save.
        If e.KeyChar = ChrW(13) Then
            e.Handled = True
            btn_Save.Focus()
        End If
    End Sub
#End Region
#Region "แก้ไข ยี่ห้อรถยนต์"
    Private Sub txt_Edit_Car_Bran_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Edit_Car_Bran.KeyPress
        If e.KeyChar = ChrW(13) Then
            e.Handled = True
            btn_Edit.Focus()
        End If
    End Sub
    Private Sub btn_Edit_Click(sender As Object, e As EventArgs) Handles btn_Edit.Click
        M_gn.PlaySoundEffect_Click()

        If txt_Edit_Car_Bran.Text = "" Then
            M_cn.msg_error("กรุณา ใส่ข้อมูล ชื่อยี่ห้อรถยนต์ !", "ผิดพลาด")
            txt_Edit_Car_Bran.Focus()
            Exit Sub
        End If

        M_cn.connect()
        ' LineID<>@ID excludes the row being edited, so saving a brand under its current name is
        ' not counted as a duplicate.
        M_cn.Sql = "select count (*) from tb_Car_Bran where Car_Bran=@Car_Bran and LineID<>@ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cn.cmd = New SqlClient.SqlCommand(M_cn.Sql, M_cn.Cn)
        Else
            M_cn.cmd = New SqlClient.SqlCommand(M_cn.Sql, M_cn.Cn2)
        End If
        M_cn.cmd.Parameters.AddWithValue("Car_Bran", txt_Edit_Car_Bran.Text)
        ' txt_Line_ID is filled only by ListView1_Click, so the rename targets the row last
        ' clicked.
        M_cn.cmd.Parameters.AddWithValue("ID", txt_Line_ID.Text)
        If M_cn.cmd.ExecuteScalar > 0 Then
            M_cn.msg_error(" รายการนี้มีแล้ว Car_Bran ซ้ำ !", "ผิดพลาด")
            txt_Edit_Car_Bran.Select()
            Exit Sub
        End If

        M_cn.Sql = "Update tb_Car_Bran Set Car_Bran=@Car_Bran where LineID=@ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cn.cmd = New SqlClient.SqlCommand(M_cn.Sql, M_cn.Cn)
        Else
            M_cn.cmd = New SqlClient.SqlCommand(M_cn.Sql, M_cn.Cn2)
        End If
        M_cn.cmd.Parameters.Clear()
        M_cn.cmd.Parameters.AddWithValue("Car_Bran", txt_Edit_Car_Bran.Text)
        M_cn.cmd.Parameters.AddWithValue("ID", txt_Line_ID.Text)
        If M_cn.cmd.ExecuteNonQuery = 0 Then
            M_cn.msg_error("แก้ไขข้อมูล tb_Car_Bran ไม่สำเร็จ !", "ผิดพลาด")
        Else
            ' Uses the name captured on the row click, held in txt_Delete_Car_Bran, as the old
            ' value; this must run before Reset_Listview, which clears that box.
            M_cn.Sql = "Update tb_Car_Model Set Car_Bran=@Car_Bran where Car_Bran=@Old_Car_Bran"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cn.cmd = New SqlClient.SqlCommand(M_cn.Sql, M_cn.Cn)
            Else
                M_cn.cmd = New SqlClient.SqlCommand(M_cn.Sql, M_cn.Cn2)
            End If
            M_cn.cmd.Parameters.Clear()
            M_cn.cmd.Parameters.AddWithValue("Car_Bran", txt_Edit_Car_Bran.Text)
            M_cn.cmd.Parameters.AddWithValue("Old_Car_Bran", txt_Delete_Car_Bran.Text)
            M_cn.cmd.ExecuteNonQuery()
            M_cn.msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
            Reset_Listview()
            txt_Edit_Car_Bran.Focus()
        End If
    End Sub
    Private Sub ListView1_Click(sender As Object, e As EventArgs) Handles ListView1.Click
        M_gn.PlaySoundEffect_Click()
        Try
            ' Looks the clicked name up again to get its LineID; any exception, such as no focused
            ' item or no matching row, is caught and leaves the boxes unchanged.
            Dim int As Integer = ListView1.FocusedItem.Index
            Dim Delete_Car_Bran As String = ListView1.Items(int).SubItems(1).Text
            M_cn.Sql = "select * from tb_Car_Bran where Car_Bran='" & Replace(Delete_Car_Bran, "'", "''") & "'"
            Dim dta As New DataTable
            dta = M_cn.cmd_excuteTeDataTable()
            txt_Edit_Car_Bran.Text = dta.Rows(0)("Car_Bran").ToString
            ' The delete box keeps the original name even if the edit box changes, so it serves
            ' both as the delete target and as the old name for a rename.
            txt_Delete_Car_Bran.Text = dta.Rows(0)("Car_Bran").ToString
            txt_Line_ID.Text = dta.Rows(0)("LineID").ToString
            txt_Edit_Car_Bran.Select()
        Catch ex As Exception
        End Try
        ListView1.Focus()
    End Sub

    Private Sub CheckButton1_Click_1(sender As Object, e As EventArgs) Handles CheckButton1.Click
        M_gn.PlaySoundEffect_Click()
        Reset_Listview()
        ' If the box held text, clearing it fires the search handler, which reloads all rows
        ' again.
        txt_Search.Text = ""
        txt_Search.Focus()
    End Sub
#End Region
#Region "ลบ ยี่ห้อรถยนต์"
    Private Sub btn_Delete_Click(sender As Object, e As EventArgs) Handles btn_Delete.Click
        M_gn.PlaySoundEffect_Click()

        ' Answering No cancels; the prompt shows the name last selected in the list.
        If M_cn.confirm("คุณต้องการลบ ยี่ห้อรถยนต์   " + txt_Delete_Car_Bran.Text + "  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
            Exit Sub
        End If

        ' Deletes by name rather than LineID; if the name matches no row, zero rows are affected
        ' and the error asks the user to pick an entry.
        M_cn.Sql = "delete from tb_Car_Bran where Car_Bran = '" & Replace(txt_Delete_Car_Bran.Text, "'", "''") & "'"
        If M_cn.cmd_excuteNonquery() = 0 Then
            M_cn.msg_error("ไม่สามารถลบข้อมูลได้ ! กรุณาเลือกรายการ ", "ผิดพลาด")
        Else
            M_gn.PlaySoundEffect_Delete()
            M_cn.msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
            Reset_Listview()
            txt_Ad_Car_Bran.Focus()
        End If
    End Sub
#End Region

    Private Sub frm_Car_Brand_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' When the new-car form is open, its brand combo box is reloaded so changes made here
        ' appear there.
        If frm_Ad_New_Car.Visible = True Then

            M_cn.Sql = "select Car_Bran from tb_Car_Bran"
            M_cn.cmd_excuteComboBoxAndListBox(frm_Ad_New_Car.Comb_Car_New_Brand)

        End If

        If frm_Car_Select_Brand.Visible = True Then
            ' Likewise reruns the brand selection form's search while it is visible.
            frm_Car_Select_Brand.Search_data()
        End If
    End Sub
End Class
