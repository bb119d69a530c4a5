' Manages the car models stored in tb_Car_Model, each tied to a brand from tb_Car_Bran, through a
' form that lists, searches, adds, renames and deletes rows. Every database step goes through the
' shared M_cn helper. Each step first places its SQL text in M_cn.Sql, and parameterised steps
' also build M_cn.cmd, so the order of those assignments matters. Clicking a list row loads that
' row's model name and LineID into the edit and delete boxes, and the edit and delete buttons then
' act on those values. After a change the list is refilled by Search_Data, and on closing the form
' refreshes other open forms that show model lists.
Imports System.Data
Imports System.Data.SqlClient
Public Class frm_Car_Model

    Private Sub frm_Car_Model_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' DropDownList stops free typing, so a brand can only be one loaded from tb_Car_Bran. The
        ' form then opens with all models listed and the input boxes empty.
        Comb_Car_Bran.DropDownStyle = ComboBoxStyle.DropDownList
        M_cn.Sql = "select Car_Bran from tb_Car_Bran"
        M_cn.cmd_excuteComboBoxAndListBox(Comb_Car_Bran)
        Reset_Listview()
    End Sub
    ''' <summary>
    ''' Filters on every keystroke. The typed text has its single quotes doubled so it stays inside
    ''' the SQL literals, and it is matched as a substring of either brand or model, so typing "co"
    ''' lists every row whose brand or model contains it.
    ''' </summary>
    Private Sub txt_Search_TextChanged(sender As Object, e As EventArgs) Handles txt_Search.TextChanged
        'Search 
        M_cn.Sql = String.Format("select * from tb_Car_Model where Car_Bran like '%{0}%' or Car_Model like '%{0}%'", txt_Search.Text.Replace("'", "''"))
        Dim dt As DataTable = M_cn.cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        For r As Integer = 0 To dt.Rows.Count - 1
            Dim data(5) As String
            ' Column 0 is a running 1-based number taken from the item count before the add, not a
            ' database key. Only the first three of the six slots are filled.
            data(0) = ListView1.Items.Count + 1
            data(1) = dt.Rows(r)("Car_Bran")
            data(2) = dt.Rows(r)("Car_Model")
            Dim Item As New ListViewItem(data)
            ListView1.Items.Add(Item)
        Next
        ' Stripes rows in pairs up to Count-2. With 3 rows, s takes only the value 0, so rows 0
        ' and 1 are coloured and the last row of an odd count keeps its default colour.
        For s As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(s).BackColor = Color.White
            ListView1.Items(s + 1).BackColor = Color.LightYellow
        Next
    End Sub
    ''' <summary>
    ''' Adds a model only when both the model name and the brand are filled and no row in any brand
    ''' already has that model name, so model names stay unique across the table.
    ''' </summary>
    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles btn_Save.Click 'เพิ่มข้อมูล
        M_gn.PlaySoundEffect_Click()
        If txt_Ad_Car_Model.Text = "" Then
            M_cn.msg_error("กรุณา ใส่ข้อมูล ชื่อรุ่นรถยนต์ !", "ผิดพลาด")
            txt_Ad_Car_Model.Focus()
        Else
            If Comb_Car_Bran.Text = "" Then
                M_cn.msg_error("กรุณา ใส่ข้อมูล ยี่ห้อรถยนต์ !", "ผิดพลาด")
                Comb_Car_Bran.Focus()
            Else
                ' Counts existing rows with this exact model name; a count above 0 means it is a
                ' duplicate.
                M_cn.Sql = "select count (*) from tb_Car_Model where Car_Model='" & txt_Ad_Car_Model.Text.Replace("'", "''") & "'"
                If M_cn.cmd_excuteScalar > 0 Then
                    M_cn.msg_error(" รายการรถรุ่นนี้มีอยู่แล้ว Model ซ้ำ !", "ผิดพลาด")
                    txt_Ad_Car_Model.Select()
                Else
                    ' Opens the connection before building the command. The setting picks Cn when
                    ' it is empty and Cn2 otherwise, and the same choice is repeated for each
                    ' parameterised command in this form.
                    M_cn.connect()
                    M_cn.Sql = "insert into tb_Car_Model values(@Car_Bran,@Car_Model)"
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        M_cn.cmd = New SqlCommand(M_cn.Sql, M_cn.Cn)
                    Else
                        M_cn.cmd = New SqlCommand(M_cn.Sql, M_cn.Cn2)
                    End If
                    M_cn.cmd.Parameters.Clear()
                    M_cn.cmd.Parameters.AddWithValue("Car_Bran", Comb_Car_Bran.Text)
                    M_cn.cmd.Parameters.AddWithValue("Car_Model", txt_Ad_Car_Model.Text)
                    ' ExecuteNonQuery returns the number of affected rows, so 0 means nothing was
                    ' inserted.
                    If M_cn.cmd.ExecuteNonQuery = 0 Then
                        M_cn.msg_error("เพิ่มข้อมูล ไม่สำเร็จ !", "ผิดพลาด")
                    Else
                        Search_Data()
                        M_cn.msg_ok("เพิ่มข้อมูล สำเร็จ", "สำเร็จ")
                        txt_Ad_Car_Model.Clear()
                        txt_Ad_Car_Model.Focus()
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Reloads every model without a filter, then clears the brand and all three input boxes. It is
    ''' Friend, so other code in the project can call it.
    ''' </summary>
    Friend Sub Reset_Listview() 'ListView
        M_cn.Sql = "select * from tb_Car_Model"
        Dim dt As DataTable = M_cn.cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        For r As Integer = 0 To dt.Rows.Count - 1
            Dim data(5) As String
            data(0) = ListView1.Items.Count + 1
            data(1) = dt.Rows(r)("Car_Bran")
            data(2) = dt.Rows(r)("Car_Model")
            Dim Item As New ListViewItem(data)
            ListView1.Items.Add(Item)
        Next
        For s As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(s).BackColor = Color.White
            ListView1.Items(s + 1).BackColor = Color.LightYellow
        Next
        Comb_Car_Bran.Text = ""
        txt_Ad_Car_Model.Clear()
        txt_Edit_Car_Model.Clear()
        txt_Delete_Car_Model.Clear()
    End Sub
    Private Sub txt_Ad_Car_Bran_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Ad_Car_Model.KeyPress 'Next_Enter 
        ' Enter (character 13) is swallowed and focus moves to the save button, letting the user
        ' continue from the keyboard.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            btn_Save.Focus()
        End If
    End Sub
    Private Sub txt_Edit_Car_Bran_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Edit_Car_Model.KeyPress 'Next_Enter 
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            btn_Edit.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Renames the model of the row picked in the list, identified by txt_Line_ID; the brand is
    ''' left unchanged. The duplicate check skips that row itself, so saving an unchanged name
    ''' passes, while a name already used by any other row is refused.
    ''' </summary>
    Private Sub btn_Edit_Click(sender As Object, e As EventArgs) Handles btn_Edit.Click 'แก้ไขข้อมูล
        M_gn.PlaySoundEffect_Click()
        If txt_Edit_Car_Model.Text = "" Then
            M_cn.msg_error("กรุณา ใส่ข้อมูล ชื่อรุ่นรถยนต์ !", "ผิดพลาด")
            txt_Edit_Car_Model.Focus()
        Else
            M_cn.connect()
            M_cn.Sql = "select count (*) from tb_Car_Model where Car_Model=@Car_Model and LineID<>@ID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cn.cmd = New SqlCommand(M_cn.Sql, M_cn.Cn)
            Else
                M_cn.cmd = New SqlCommand(M_cn.Sql, M_cn.Cn2)
            End If
            M_cn.cmd.Parameters.AddWithValue("Car_Model", txt_Edit_Car_Model.Text)
            M_cn.cmd.Parameters.AddWithValue("ID", txt_Line_ID.Text)
            If M_cn.cmd.ExecuteScalar > 0 Then
                M_cn.msg_error(" รายการรถรุ่นนี้มีอยู่แล้ว Model ซ้ำ !", "ผิดพลาด")
                txt_Edit_Car_Model.Select()
                Exit Sub
            End If
            M_cn.Sql = "Update tb_Car_Model Set Car_Model=@Car_Model where LineID=@ID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cn.cmd = New SqlCommand(M_cn.Sql, M_cn.Cn)
            Else
                M_cn.cmd = New SqlCommand(M_cn.Sql, M_cn.Cn2)
            End If
            M_cn.cmd.Parameters.Clear()
            M_cn.cmd.Parameters.AddWithValue("Car_Model", txt_Edit_Car_Model.Text)
            M_cn.cmd.Parameters.AddWithValue("ID", txt_Line_ID.Text)
            ' A result of 0 means no row had that LineID.
            If M_cn.cmd.ExecuteNonQuery = 0 Then
                M_cn.msg_error("แก้ไขข้อมูล ไม่สำเร็จ !", "ผิดพลาด")
            Else
                Search_Data()
                M_cn.msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
                txt_Edit_Car_Model.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Looks the clicked row up again by its model name in column 2 and takes the first matching
    ''' row. It copies the name into the edit and delete boxes and the row's LineID into
    ''' txt_Line_ID. Any exception, such as no focused item or no matching row, is caught and
    ''' ignored, so the boxes keep their earlier values.
    ''' </summary>
    Private Sub ListView1_Click(sender As Object, e As EventArgs) Handles ListView1.Click 'เลือกรายการ
        M_gn.PlaySoundEffect_Click()
        Try
            Dim Line = ListView1.FocusedItem.Index
            Dim Model_ = ListView1.Items(Line).SubItems(2).Text
            M_cn.Sql = "select * from tb_Car_Model where Car_Model='" & Model_.Replace("'", "''") & "'"
            Dim data As DataTable = M_cn.cmd_excuteTeDataTable()
            txt_Edit_Car_Model.Text = data.Rows(0)("Car_Model").ToString
            txt_Delete_Car_Model.Text = data.Rows(0)("Car_Model").ToString
            txt_Line_ID.Text = data.Rows(0)("LineID").ToString
            txt_Edit_Car_Model.Select()
        Catch ex As Exception
        End Try
        ' Runs after the edit box is selected, so focus ends on the list.
        ListView1.Focus()
    End Sub

    ''' <summary>
    ''' Clears the filter and the inputs and shows the full list again.
    ''' </summary>
    Private Sub CheckButton1_Click_1(sender As Object, e As EventArgs) Handles CheckButton1.Click 'Reset Listview
        M_gn.PlaySoundEffect_Click()
        Reset_Listview()
        txt_Search.Text = ""
        txt_Search.Focus()
    End Sub
    ''' <summary>
    ''' Asks for confirmation, then deletes by the model name in txt_Delete_Car_Model rather than by
    ''' LineID, removing every row with that name. A count of 0 means nothing matched, which the
    ''' message reports as no item selected.
    ''' </summary>
    Private Sub btn_Delete_Click(sender As Object, e As EventArgs) Handles btn_Delete.Click 'ลบรายการ
        M_gn.PlaySoundEffect_Click()
        If M_cn.confirm("คุณต้องการลบ รุ่นรถยนต์   " & txt_Delete_Car_Model.Text & "  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        M_cn.Sql = "delete from tb_Car_Model where Car_Model = '" & txt_Delete_Car_Model.Text.Replace("'", "''") & "'"
        If M_cn.cmd_excuteNonquery = 0 Then
            M_cn.msg_error("ไม่สามารถลบข้อมูลได้ ! กรุณาเลือกรายการ ", "ผิดพลาด")
        Else
            M_gn.PlaySoundEffect_Delete()
            Search_Data()
            M_cn.msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
            txt_Edit_Car_Model.Clear()
            txt_Delete_Car_Model.Clear()
            txt_Ad_Car_Model.Focus()
        End If
    End Sub
    Private Sub Comb_Car_Bran_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Comb_Car_Bran.SelectedIndexChanged
        Search_Data()
    End Sub
    ''' <summary>
    ''' Filters by the brand box text, matching it as a substring of either brand or model, so rows
    ''' whose model name contains that text also appear. Focus ends on the add box.
    ''' </summary>
    Private Sub Search_Data()
        Dim Sql As String
        Sql = String.Format("select * from tb_Car_Model where Car_Bran like '%{0}%' or Car_Model like '%{0}%'", Comb_Car_Bran.Text.Replace("'", "''"))
        M_cn.Sql = Sql
        Dim dt As DataTable = M_cn.cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        For r As Integer = 0 To dt.Rows.Count - 1
            Dim data(5) As String
            data(0) = ListView1.Items.Count + 1
            data(1) = dt.Rows(r)("Car_Bran")
            data(2) = dt.Rows(r)("Car_Model")
            Dim Item As New ListViewItem(data)
            ListView1.Items.Add(Item)
        Next
        For s As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(s).BackColor = Color.White
            ListView1.Items(s + 1).BackColor = Color.LightYellow
        Next
        txt_Ad_Car_Model.Focus()
    End Sub
    ''' <summary>
    ''' When the new-car form or the model-selection form is open, refreshes it so added, renamed or
    ''' deleted models appear there. The new-car form's model combo is refilled with all model
    ''' names, and the selection form reruns its search.
    ''' </summary>
    Private Sub frm_Car_Model_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If frm_Ad_New_Car.Visible = True Then
            M_cn.Sql = "select Car_Model from tb_Car_Model"
            M_cn.cmd_excuteComboBoxAndListBox(frm_Ad_New_Car.Comb_Car_New_Model)
        End If
        If frm_Car_Select_Model.Visible = True Then
            frm_Car_Select_Model.Search_data()
        End If
    End Sub
End Class
