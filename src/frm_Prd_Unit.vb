''' <summary>
''' Manages the units of measure stored in tb_Unit. It lists them in ListView1, filters them as the
''' search text changes, and adds, renames and deletes them. Each query is written into the shared
''' Sql field just before a parameterless helper such as cmd_excuteTeDataTable or cmd_excuteScalar
''' is called, so that assignment must stay directly ahead of its call. Clicking a row copies its
''' name and LineID into the boxes that btn_Edit and btn_Delete act on. When frm_New_Product is
''' open, closing this form refreshes its unit combo box, and double-clicking a row picks that unit
''' for it.
''' </summary>
Public Class frm_Prd_Unit
    Private Sub frm_Prd_Unit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Reset_Listview()
    End Sub
    Private Sub txt_Search_TextChanged(sender As Object, e As EventArgs) Handles txt_Search.TextChanged
        ' Single quotes are doubled so a name like ft'in stays inside the literal. The N prefix
        ' keeps Thai and other Unicode text intact, and the % on each side matches the text
        ' anywhere in Unit.
        Sql = String.Format("select * from tb_Unit where Unit like N'%{0}%'", txt_Search.Text.Replace("'", "''"))
        Dim DT As DataTable = cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        For i As Integer = 0 To DT.Rows.Count - 1
            ' Only the first two of the 18 slots are filled: a running row number and the unit
            ' name.
            Dim Arr(17) As String
            Arr(0) = ListView1.Items.Count + 1
            Arr(1) = DT.Rows(i)("Unit")
            Dim LsV As New ListViewItem(Arr)
            ListView1.Items.Add(LsV)
        Next
        ' Rows are striped in pairs, and the loop stops at Count - 2 so as0 + 1 never passes the
        ' end. With 5 rows, items 0 to 3 are striped and item 4 keeps its default colour.
        For as0 As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(as0).BackColor = Color.White
            ListView1.Items(as0 + 1).BackColor = Color.LightYellow
        Next
    End Sub
    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        PlaySoundEffect_Click()

        If txt_Ad_Unit.Text = "" Then
            module_database.msg_error("กรุณา ใส่ข้อมูล ชื่อหน่วยนับ !", "ผิดพลาด")
            txt_Ad_Unit.Focus()
            Exit Sub
        End If
        ' The whole name is compared, so a unit already stored is refused before any insert runs.
        Sql = "select count (*) from tb_Unit where Unit=N'" & txt_Ad_Unit.Text.Replace("'", "''") & "'"
        If cmd_excuteScalar() > 0 Then
            module_database.msg_error(" รายการนี้มีแล้ว Unit ซ้ำ !", "ผิดพลาด")
            txt_Ad_Unit.Select()
        Else
            module_database.connect()
            Sql = "insert into tb_Unit values(@Unit)"
            ' An empty setting selects the Cn connection and any other value selects Cn2.
            ' btn_Edit_Click makes the same choice.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, module_database.Cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, module_database.Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Unit", txt_Ad_Unit.Text)
            ' ExecuteNonQuery returns the number of affected rows, so 0 means the insert wrote
            ' nothing.
            If cmd.ExecuteNonQuery() = 0 Then
                module_database.msg_error("เพิ่มข้อมูล ไม่สำเร็จ !", "ผิดพลาด")
            Else
                module_database.msg_ok("เพิ่มข้อมูล สำเร็จ", "สำเร็จ")
                txt_Ad_Unit.Text = ""
                txt_Ad_Unit.Focus()
                Call Reset_Listview()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Reloads every row of tb_Unit with no filter. It runs on load and after each successful save,
    ''' edit or delete.
    ''' </summary>
    Friend Sub Reset_Listview()
        Sql = "select * from tb_Unit"
        Dim DT As DataTable = cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        For i As Integer = 0 To DT.Rows.Count - 1
            Dim Arr(17) As String
            Arr(0) = ListView1.Items.Count + 1
            Arr(1) = DT.Rows(i)("Unit")
            Dim LsV As New ListViewItem(Arr)
            ListView1.Items.Add(LsV)
        Next
        For as0 As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(as0).BackColor = Color.White
            ListView1.Items(as0 + 1).BackColor = Color.LightYellow
        Next
    End Sub
    Private Sub txt_Ad_Unit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Ad_Unit.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Setting Handled stops the text box from processing Enter any further. Focus then
            ' moves to the save button, so the next Enter can press it.
            e.Handled = True
            btn_Save.Focus()
        End If
    End Sub
    Private Sub txt_Edit_Unit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Edit_Unit.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            btn_Edit.Focus()
        End If
    End Sub
    Private Sub btn_Edit_Click(sender As Object, e As EventArgs) Handles btn_Edit.Click
        PlaySoundEffect_Click()

        If txt_Edit_Unit.Text = "" Then
            module_database.msg_error("กรุณา ใส่ข้อมูล ชื่อหน่วยนับ !", "ผิดพลาด")
            txt_Edit_Unit.Focus()
            Exit Sub
        End If
        ' The row being edited is excluded by its LineID, so keeping a row's current name is not a
        ' duplicate. Saving LineID 3 as Box finds only row 3, which is filtered out, so the count
        ' is 0.
        Sql = "select count (*) from tb_Unit where Unit=N'" & txt_Edit_Unit.Text.Replace("'", "''") & "' and LineID<>'" & txt_Line_ID.Text.Replace("'", "''") & "'"
        If cmd_excuteScalar() > 0 Then
            module_database.msg_error(" รายการนี้มีแล้ว Unit ซ้ำ !", "ผิดพลาด")
            txt_Edit_Unit.Select()
            Exit Sub
        End If
        module_database.connect()
        Sql = ("Update tb_Unit Set Unit=@Unit where LineID=@ID")
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, module_database.Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, module_database.Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Unit", txt_Edit_Unit.Text)
        ' txt_Line_ID is filled by ListView1_Click, so a row must be clicked before this update
        ' has a target.
        cmd.Parameters.AddWithValue("ID", txt_Line_ID.Text)
        If cmd.ExecuteNonQuery() = 0 Then
            module_database.msg_error("เพิ่มข้อมูล ไม่สำเร็จ !", "ผิดพลาด")
        Else
            module_database.msg_ok("เพิ่มข้อมูล สำเร็จ", "สำเร็จ")
            txt_Edit_Unit.Text = ""
            txt_Edit_Unit.Focus()
            Call Reset_Listview()
        End If
    End Sub
    Private Sub ListView1_Click(sender As Object, e As EventArgs) Handles ListView1.Click
        PlaySoundEffect_Click()
        Try
            Dim aa As Integer = Me.ListView1.FocusedItem.Index
            Dim Product_names As String = Me.ListView1.Items(aa).SubItems(1).Text
            ' The row is looked up by its displayed name and the first match is used. The
            ' duplicate checks in the save and edit handlers keep names distinct.
            Sql = ("select * from tb_Unit where Unit=N'" & Product_names.Replace("'", "''") & "'")
            Dim DT As DataTable = cmd_excuteTeDataTable()
            txt_Edit_Unit.Text = DT.Rows(0).Item("Unit").ToString
            txt_Delete_Unit.Text = DT.Rows(0).Item("Unit").ToString
            txt_Line_ID.Text = DT.Rows(0).Item("LineID").ToString
            txt_Edit_Unit.Select()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CheckButton1_Click_1(sender As Object, e As EventArgs) Handles CheckButton1.Click
        PlaySoundEffect_Click()
        Call Reset_Listview()
        ' Clearing the search text raises TextChanged, which reruns the filter as %%, matching
        ' every stored name.
        txt_Search.Text = ""
        txt_Search.Focus()
    End Sub

    Private Sub btn_Delete_Click(sender As Object, e As EventArgs) Handles btn_Delete.Click
        PlaySoundEffect_Click()

        ' Answering No exits before any SQL runs.
        If module_database.confirm("คุณต้องการลบ หน่วยนับ   " & txt_Delete_Unit.Text & "  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
            Exit Sub
        End If
        ' The delete matches by name rather than LineID, using the name that ListView1_Click
        ' copied into txt_Delete_Unit.
        Sql = "delete from tb_Unit where Unit = N'" & txt_Delete_Unit.Text.Replace("'", "''") & "'"
        If cmd_excuteNonquery() = 0 Then
            module_database.msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
        Else
            PlaySoundEffect_Delete()
            module_database.msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
            txt_Edit_Unit.Clear()
            txt_Delete_Unit.Clear()
            Call Reset_Listview()
            txt_Ad_Unit.Focus()
        End If
    End Sub


    Private Sub frm_Prd_Unit_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If frm_New_Product.Visible = True Then
            ' Refills the product form's unit list sorted by name, so units added, renamed or
            ' deleted here appear there.
            Sql = "select Unit from tb_Unit ORDER BY Unit ASC "
            module_database.cmd_excuteComboBoxAndListBox(frm_New_Product.Cmb_Unit)
        End If
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        If frm_New_Product.Visible = True Then
            With frm_New_Product
                Dim aa As Integer = Me.ListView1.FocusedItem.Index
                Dim Product_names As String = Me.ListView1.Items(aa).SubItems(1).Text
                .Cmb_Unit.Text = Product_names
                ' Closing raises FormClosing, which reloads Cmb_Unit from tb_Unit after the chosen
                ' name has been written to it.
                Me.Close()
            End With
        End If
    End Sub
End Class
