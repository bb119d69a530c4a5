' Lets a user browse and add rows of tb_Jumnum_Prd_List, organized as group, type, brand and model
' name. The grid lists groups with their pricing from tb_Jumnum_Price. Clicking a group fills
' ListView1 with its types, clicking a type fills ListView2 with brands, and clicking a brand
' fills ListView3 with model names; each list is narrowed by the group, type and brand text boxes
' and by its own search box. Btn_OK validates the four entry boxes, rejects an existing
' combination and inserts a row carrying the group's Code_ID, while double-clicking a model copies
' its data into the visible Ad_New_Jumnum form. Form-level fields carry the selected group,
' Code_ID and the user's Chk_5 flag between handlers.
Imports System.ComponentModel
Imports System.Data.SqlClient

Public Class Ad_New_Jumnum_Product

    ''' <summary>
    ''' Group picked in the grid; the settings menu, the pricing dialog and the group delete all act
    ''' on this value rather than on Txt_Group.
    ''' </summary>
    Dim M_Prd_Group As String
    Dim M_Prd_Type As String
    Dim M_Prd_Bran As String
    ''' <summary>
    ''' Pricing code of the current group, set by a grid click or a group combo change;
    ''' ListView3_DoubleClick checks it, not the code of the chosen model row.
    ''' </summary>
    Dim Code_ID As String
    Dim Name As String
    ''' <summary>
    ''' Permission flag read from the user's account row at load: "1" enables the settings and
    ''' group-delete menu entries, and "0" requires a non-blank Code_ID before a model can be
    ''' picked.
    ''' </summary>
    Dim Chk_5 As String
    Private Sub Ad_New_Jumnum_Product_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Looks up the account matching the username and shop ID shown on Frm_main's status bar;
        ' Rows(0) throws if no account matches, so load needs that row to exist.
        M_cd.Sql = "select * from tb_User_Account where Username='" & Replace(Frm_main.StatusLabel_Username.Text, "'", "''") & "' AND Shop_ID ='" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "'"
        Dim dth As DataTable = M_cd.cmd_excuteTeDataTable
        Chk_5 = dth.Rows(0)("Chk_5").ToString
        Get_Combobox()
        Me.DataGridView1.Font = New Font("Tahoma", 11, FontStyle.Regular)
        Me.DataGridView1.ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 11, FontStyle.Regular)
        Me.DataGridView1.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        With DataGridView1
            .Columns(0).Width = 50
            .Columns(1).Width = 50
            .Columns(2).Width = 150
            .Columns(3).Width = 100
        End With

        ' With the search box still empty, the LIKE '%%' filter matches every group, so the grid
        ' starts with the full list.
        Reset_Gridview1()
    End Sub
    Private Sub Get_Combobox()
#Region "Show_data_cbb"
        ' Fills the group combo with up to 200 distinct group names in ascending order.
        M_cd.Sql = "select Distinct TOP(200) Prd_Group from tb_Jumnum_Prd_List Order by Prd_Group ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Group)
#End Region
    End Sub
    Private Sub Txt_Group_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Group.SelectedIndexChanged
        ' Focus() moves input focus to the combo and returns whether that worked, so the reload
        ' below runs only when the combo can take focus.
        If Me.Txt_Group.Focus = True Then
#Region "Show_data_cbb"
            ' Code_ID is in the select list, so a type appears once for each distinct Code_ID
            ' paired with it in the chosen group.
            M_cd.Sql = "select Distinct Prd_Type,Code_ID from tb_Jumnum_Prd_List Where Prd_Group='" & Replace(Me.Txt_Group.Text, "'", "''") & "' Order by Prd_Type ASC"
            M_cd.cmd_excuteComboBoxAndListBox(Me.Txt_Prd_Type)
            ' Type and brand are blanked so a pair from the previous group is not kept with the
            ' new one.
            Me.Txt_Prd_Type.Text = ""
            Me.Txt_Prd_Bran.Text = ""
            Try
                ' Re-runs the query set just above. Code_ID is taken from the first type row that
                ' carries one. On an empty result the exception is swallowed and Code_ID keeps its
                ' previous value.
                Dim dth As DataTable = M_cd.cmd_excuteTeDataTable

                Code_ID = dth.Rows(0)("Code_ID").ToString
                For Each r As DataRow In dth.Rows
                    If Code_ID.Trim() = "" Then Code_ID = r("Code_ID").ToString
                Next
            Catch ex As Exception

            End Try
#End Region
        End If
    End Sub
    Private Sub Txt_Prd_Type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Prd_Type.SelectedIndexChanged
        If Me.Txt_Prd_Type.Focus = True Then
#Region "Show_data_cbb"
            ' Lists the brands of the chosen group and type; the brand box is then blanked so the
            ' user picks again.
            M_cd.Sql = "select Distinct Prd_Bran from tb_Jumnum_Prd_List Where Prd_Group='" & Replace(Me.Txt_Group.Text, "'", "''") & "' AND Prd_Type='" & Replace(Me.Txt_Prd_Type.Text, "'", "''") & "' Order by Prd_Bran ASC"
            M_cd.cmd_excuteComboBoxAndListBox(Me.Txt_Prd_Bran)
            Me.Txt_Prd_Bran.Text = ""
#End Region
        End If
    End Sub
    Private Sub Ad_New_Jumnum_Product_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Empties the entry boxes and all three lists as the form closes.
        Cear_Textbox()
    End Sub
    Friend Sub Cear_Textbox()
        Txt_Group.Text = ""
        Txt_Prd_Type.Text = ""
        Txt_Prd_Bran.Text = ""
        Txt_Name_Model.Text = ""
        ListView1.Items.Clear()
        ListView2.Items.Clear()
        ListView3.Items.Clear()
    End Sub

    Private Sub Btn_OK_Click(sender As Object, e As EventArgs) Handles Btn_OK.Click
#Region "Textbox.Text.Trim()"
        ' Trimming in place means the empty checks, the duplicate test and the insert all see the
        ' same values; the duplicate query also trims the stored columns, so a stored "Phone "
        ' matches a typed "Phone".
        Txt_Group.Text = Txt_Group.Text.Trim()
        Txt_Prd_Type.Text = Txt_Prd_Type.Text.Trim()
        Txt_Prd_Bran.Text = Txt_Prd_Bran.Text.Trim()
        Txt_Name_Model.Text = Txt_Name_Model.Text.Trim()
#End Region

        ' Checks run in the order group, model name, brand, type; the first empty box gets focus,
        ' a warning is shown and nothing is written.
        If Txt_Group.Text = "" Then
            Txt_Group.Focus()
            M_cd.msg_confirm("กรุณาระบุ ชื่อกลุ่มหรือหมวดหมู่ !", "แจ้งเตือน")
            Exit Sub
        End If
        If Txt_Name_Model.Text = "" Then
            Txt_Name_Model.Focus()
            M_cd.msg_confirm("กรุณาระบุ ชื่อสินค้าหรือรุ่น !", "แจ้งเตือน")
            Exit Sub
        End If

        If Txt_Prd_Bran.Text = "" Then
            Txt_Prd_Bran.Focus()
            M_cd.msg_confirm("กรุณาระบุ ยี่ห้อ !", "แจ้งเตือน")
            Exit Sub
        End If

        If Txt_Prd_Type.Text = "" Then
            Txt_Prd_Type.Focus()
            M_cd.msg_confirm("กรุณาระบุ ประเภท !", "แจ้งเตือน")
            Exit Sub
        End If

        ' ระบบเช็ค ซ้ำของ ค่าใหม่ก่อนบันทึก
        If ProductCombinationExists() Then
            Txt_Name_Model.Focus()
            Txt_Name_Model.SelectAll()
            M_cd.msg_confirm("รายการสินค้า/บริการนี้มีอยู่แล้ว ไม่สามารถเพิ่มซ้ำได้ ! ", "แจ้งเตือน")
            Exit Sub
        End If

        ' The confirmation comes only after validation and the duplicate test pass; answering No
        ' leaves the table unchanged.
        If M_cd.confirm("คุณต้องการเพิ่ม ( " & Txt_Name_Model.Text & " )  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If

        Call insert_into_tb_New_Prd_Lis()
    End Sub
    Friend Sub insert_into_tb_New_Prd_Lis()
#Region "insert_into_tb_New_Prd_Lis"
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Try
            M_cd.connect()
            M_cd.Sql = "INSERT INTO tb_Jumnum_Prd_List (Prd_Type, Prd_Bran, Prd_Name, Prd_Group, Code_ID) VALUES (@Prd_Type, @Prd_Bran, @Prd_Name, @Prd_Group, @Code_ID)"
            ' An empty Swicht_ConnectionString_Control setting selects M_cd.Cn, anything else
            ' M_cd.Cn2; ProductCombinationExists and GetGroupCodeId use the same rule, so all
            ' three statements address the same connection.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If

            M_cd.cmd.Parameters.Clear()
            M_cd.cmd.Parameters.AddWithValue("Prd_Type", Me.Txt_Prd_Type.Text)
            M_cd.cmd.Parameters.AddWithValue("Prd_Bran", Me.Txt_Prd_Bran.Text)
            M_cd.cmd.Parameters.AddWithValue("Prd_Name", Me.Txt_Name_Model.Text)
            M_cd.cmd.Parameters.AddWithValue("Prd_Group", Me.Txt_Group.Text)
            ' The stored code comes from existing rows of the group, not from the Code_ID field,
            ' so a new row gets a non-blank code already used in that group, or "" when the group
            ' has none; the lookup runs on the connection opened above.
            M_cd.cmd.Parameters.AddWithValue("Code_ID", GetGroupCodeId(Me.Txt_Group.Text))

            ' Zero affected rows shows an error and returns; the Finally block still restores the
            ' cursor and closes the connection.
            If M_cd.cmd.ExecuteNonQuery = 0 Then
                M_cd.msg_error("ไม่สามารถ insert into tb_Jumnum_Prd_List ได้ !", "ผิดพลาด")
                Exit Sub
            End If
            ' The grid and group combo are reloaded so a newly created group shows up, and only
            ' the model box is blanked so several models can be added under the same group, type
            ' and brand.
            Call Reset_Gridview1()
            Call Get_Combobox()
            M_cd.msg_ok("เพิ่มรายการสำเร็จ", "สำเร็จ")
            Txt_Name_Model.Text = ""
        Finally
            System.Windows.Forms.Cursor.Current = Cursors.Default
            M_cd.CloseConnect()
        End Try
#End Region

    End Sub

    ''' <summary>
    ''' Counts rows whose trimmed group, type, brand and name equal the entry boxes; any count above
    ''' zero counts as a duplicate, and letter case is compared according to the column collation.
    ''' </summary>
    Private Function ProductCombinationExists() As Boolean
        Try
            M_cd.connect()
            Dim connection As System.Data.SqlClient.SqlConnection = If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2)
            Using countCmd As New SqlCommand(
                "SELECT COUNT(*) FROM tb_Jumnum_Prd_List " &
                "WHERE LTRIM(RTRIM(Prd_Group))=@Prd_Group " &
                "AND LTRIM(RTRIM(Prd_Type))=@Prd_Type " &
                "AND LTRIM(RTRIM(Prd_Bran))=@Prd_Bran " &
                "AND LTRIM(RTRIM(Prd_Name))=@Prd_Name",
                connection)
                countCmd.Parameters.AddWithValue("Prd_Group", Me.Txt_Group.Text)
                countCmd.Parameters.AddWithValue("Prd_Type", Me.Txt_Prd_Type.Text)
                countCmd.Parameters.AddWithValue("Prd_Bran", Me.Txt_Prd_Bran.Text)
                countCmd.Parameters.AddWithValue("Prd_Name", Me.Txt_Name_Model.Text)

                ' The Return sits inside Try, so the Finally block closes the connection after the
                ' count has been read.
                Return Convert.ToInt32(countCmd.ExecuteScalar()) > 0
            End Using
        Finally
            M_cd.CloseConnect()
        End Try
    End Function

    ''' <summary>
    ''' Runs on a connection the caller has already opened and does not open or close it; any
    ''' exception, including one from a closed connection, gives "". Rows whose Code_ID is null or
    ''' only spaces are skipped.
    ''' </summary>
    Private Function GetGroupCodeId(groupName As String) As String
        Try
            Dim connection As System.Data.SqlClient.SqlConnection = If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2)
            Using codeCmd As New SqlCommand(
                "SELECT TOP 1 ISNULL(Code_ID, '') FROM tb_Jumnum_Prd_List " &
                "WHERE LTRIM(RTRIM(Prd_Group))=@Prd_Group AND ISNULL(LTRIM(RTRIM(Code_ID)), '')<>''",
                connection)
                codeCmd.Parameters.AddWithValue("Prd_Group", groupName)

                Dim result As Object = codeCmd.ExecuteScalar()
                ' ExecuteScalar gives Nothing when no row matches, so a group with no coded rows
                ' yields "" here as well.
                Return If(result Is Nothing OrElse result Is DBNull.Value, "", result.ToString())
            End Using
        Catch ex As Exception
            Return ""
        End Try
    End Function
    Private Sub SearchControl1_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl1.KeyUp
        ' Every key release re-queries the grid with the current search text.
        Call Reset_Gridview1()
    End Sub
    Private Sub SearchControl1_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SearchControl1.ButtonPressed
        ' Clearing the search box and the group box and reloading shows every group again.
        Me.SearchControl1.Text = ""
        Me.Txt_Group.Text = ""
        Call Reset_Gridview1()
    End Sub
    Friend Sub Reset_Gridview1()
        ' Brand and model lists are emptied because they belong to a group selection that the new
        ' grid may not show; ListView1 keeps its types.
        ListView2.Items.Clear()
        ListView3.Items.Clear()

        ' The CTE collapses each group to one row: NULLIF turns blank codes into NULL and MAX
        ' ignores them, so a group with codes '', 'C1' and 'C2' gets 'C2', and one with only
        ' blanks gets NULL. The LEFT JOIN keeps groups without a price row, and a group appears
        ' once per matching price row.
        M_cd.Sql = "WITH CTE_Group AS (
            SELECT Prd_Group, MAX(NULLIF(LTRIM(RTRIM(Code_ID)), '')) AS Code_ID FROM tb_Jumnum_Prd_List GROUP BY Prd_Group
            )
            SELECT 
                ISNULL(Tl.Prd_Group, '') AS Prd_Group,  
                ISNULL(Tp.Code_ID, '') AS Code_ID, 
                ISNULL(Tp.Name, '') AS Name, 
                ISNULL(Tp.Type_Dok, '') AS Type_Dok, 
                ISNULL(Tp.Type_pay, '') AS Type_pay  
            FROM CTE_Group Tl 
            LEFT JOIN tb_Jumnum_Price Tp ON Tl.Code_ID = Tp.Code_ID
            WHERE ISNULL(Tl.Prd_Group, '') LIKE '%" & Replace(Me.SearchControl1.Text, "'", "''") & "%' 
            ORDER BY Prd_Group ASC"
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        With Me.DataGridView1
            .Rows.Clear()
            ' Cell 1 gets a 1-based row number, cell 2 the group, cell 3 its code and cell 4 name,
            ' document type and payment type joined by " / "; a group with no price row shows " /
            ' / ".
            For i = 0 To dt.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 25
                .Rows(i).Cells(1).Value = i + 1
                .Rows(i).Cells(2).Value = dt.Rows(i).Item("Prd_Group").ToString
                .Rows(i).Cells(3).Value = dt.Rows(i).Item("Code_ID").ToString
                .Rows(i).Cells(4).Value = dt.Rows(i).Item("Name").ToString + " / " + dt.Rows(i).Item("Type_Dok").ToString + " / " + dt.Rows(i).Item("Type_pay").ToString
            Next
        End With
    End Sub

    ''' <summary>
    ''' A click on the header row gives RowIndex -1, so Rows(-1) throws and the empty Catch ends the
    ''' handler after only the type and brand boxes were blanked.
    ''' </summary>
    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        Try
            Me.Txt_Prd_Type.Text = ""
            Me.Txt_Prd_Bran.Text = ""
            With Me.DataGridView1
                M_Prd_Group = Convert.ToString(.Rows(e.RowIndex).Cells(2).Value)
                Me.Txt_Group.Text = Convert.ToString(.Rows(e.RowIndex).Cells(2).Value)
                ' Code_ID takes the group code shown in the grid, which is "" when the group has
                ' no non-blank code.
                Code_ID = Convert.ToString(.Rows(e.RowIndex).Cells(3).Value)
                Name = Convert.ToString(.Rows(e.RowIndex).Cells(4).Value)
                ListView2.Items.Clear()
                ListView3.Items.Clear()
                ' Loads the clicked group's types with an exact group match, unlike
                ' Reset_Listview1, which uses LIKE.
                M_cd.Sql = "select Distinct Prd_Type from tb_Jumnum_Prd_List Where Prd_Group='" & Replace(M_Prd_Group, "'", "''") & "' Order By Prd_Type ASC"
                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
                ListView1.Items.Clear()
                For n = 0 To dt.Rows.Count - 1
                    Dim itms() As String = New String(2) {}
                    itms(0) = ListView1.Items.Count + 1
                    itms(1) = dt.Rows(n).Item("Prd_Type").ToString
                    Dim lvi As ListViewItem = New ListViewItem(itms)
                    ListView1.Items.Add(lvi)
                Next
                ' Colors rows in pairs, so with an odd count the last row keeps its default color:
                ' for 5 rows the loop runs for i = 0 and 2, coloring rows 0 to 3 and leaving row
                ' 4.
                For i = 0 To ListView1.Items.Count - 2 Step 2
                    ListView1.Items(i).BackColor = Color.White  ' เปลี่ยนตามต้องการ
                    ListView1.Items(i + 1).BackColor = Color.LightYellow
                Next

                ' The context menu opens at the mouse pointer only for a click in the column
                ' headed "ตั้งค่า" on a row that has a group name.
                If .Columns(e.ColumnIndex).HeaderText = "ตั้งค่า" Then
                    If M_Prd_Group <> "" Then

                        Dim MausePosion As New Point(MousePosition.X, MousePosition.Y)   ' ตำแหน่งเมนู หางเมาส์
                        ContextMenuStrip2.Show(MausePosion)

                    End If
                End If

            End With
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ContextMenuStrip2_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip2.Opening
        ' Labels are reset on every opening, so a restricted suffix added for one user never
        ' sticks; any Chk_5 other than "1" disables both entries.
        btn_setting_price.Text = "1. ตั้งค่าอัตตราค่าบริการ"
        btn_delete_group.Text = "2. ลบหมวดหมู่สินค้าออก"
        If Chk_5 = "1" Then
            btn_setting_price.Enabled = True
            btn_delete_group.Enabled = True
        Else
            btn_setting_price.Enabled = False
            btn_delete_group.Enabled = False
            btn_setting_price.Text = "1. ตั้งค่าอัตตราค่าบริการ(จำกัดสิทธิ์)"
            btn_delete_group.Text = "2. ลบหมวดหมู่สินค้าออก(จำกัดสิทธิ์)"
        End If
    End Sub
    Private Sub btn_setting_price_Click(sender As Object, e As EventArgs) Handles btn_setting_price.Click


        ' Opens the pricing dialog modally for the group last picked in the grid.
        With Ad_New_Jumnum_Price
            .Text = "เลือกอัตตราค่าบริการให้กับกลุ่มสินค้า"
            .Lbl_Group_Name.Text = M_Prd_Group
            .ShowDialog()
        End With

    End Sub

    Private Sub btn_delete_group_Click(sender As Object, e As EventArgs) Handles btn_delete_group.Click
        If M_Prd_Group <> "" Then
            If M_cd.confirm("คุณต้องการลบรายการ ( " & M_Prd_Group & " ) คุณต้องการดำเนินการใช่หรือไม่ ใช่หรือไม่ ? ", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            Try
                ' Removes every row of the group with an exact name match, including all its
                ' types, brands and models.
                M_cd.Sql = "delete from tb_Jumnum_Prd_List Where Prd_Group='" & Replace(M_Prd_Group, "'", "''") & "'"
                ' Zero deleted rows returns silently; otherwise the grid and all three lists are
                ' rebuilt from the table.
                If M_cd.cmd_excuteNonquery = 0 Then
                    Exit Sub
                Else
                    Call Reset_Gridview1()
                    Call Reset_Listview1()
                    Call Reset_Listview2()
                    Call Reset_Listview3()
                    M_cd.msg_ok("ลบรายการข้อมูล สำเร็จ", "สำเร็จ")
                End If
            Catch ex As Exception
                M_cd.msg_confirm("กระบวนการ ลบ ผิดพลาด !" & ex.Message, "แจ้งเตือน")
                Exit Sub
            End Try
        End If
    End Sub
    Private Sub SearchControl2_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl2.KeyUp
        Call Reset_Listview1()
    End Sub
    Private Sub SearchControl2_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SearchControl2.ButtonPressed
        ' Clearing the type search also blanks the type box, so the type list is filtered by group
        ' only.
        Me.SearchControl2.Text = ""
        Me.Txt_Prd_Type.Text = ""
        Call Reset_Listview1()
    End Sub
    Friend Sub Reset_Listview1()
        Try
            ListView2.Items.Clear()
            ListView3.Items.Clear()
            ' Both filters are substring matches: an empty group box matches every group, and a
            ' group box holding "Car" also matches "Carbon". The brand and model lists are emptied
            ' first because they depend on the type choice.
            M_cd.Sql = "select Distinct Prd_Type from tb_Jumnum_Prd_List Where Prd_Group Like '%" & Replace(Me.Txt_Group.Text, "'", "''") & "%' AND Prd_Type Like '%" & Replace(Me.SearchControl2.Text, "'", "''") & "%' Order By Prd_Type ASC"
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
            ListView1.Items.Clear()
            For n = 0 To dt.Rows.Count - 1
                Dim itms() As String = New String(2) {}
                itms(0) = ListView1.Items.Count + 1
                itms(1) = dt.Rows(n).Item("Prd_Type").ToString
                Dim lvi As ListViewItem = New ListViewItem(itms)
                ListView1.Items.Add(lvi)
            Next
            For i = 0 To ListView1.Items.Count - 2 Step 2
                ListView1.Items(i).BackColor = Color.White  ' เปลี่ยนตามต้องการ
                ListView1.Items(i + 1).BackColor = Color.LightYellow
            Next
        Catch ex As Exception

        End Try
    End Sub
    Private Sub SearchControl3_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl3.KeyUp
        Call Reset_Listview2()
    End Sub
    Private Sub SearchControl3_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SearchControl3.ButtonPressed
        Me.SearchControl3.Text = ""
        Me.Txt_Prd_Bran.Text = ""
        Call Reset_Listview2()
    End Sub
    Friend Sub Reset_Listview2()
        Try
            ListView3.Items.Clear()
            ' Lists brands whose group, type and brand contain the two entry boxes and the brand
            ' search text; the model list is emptied because its brand filter may no longer apply.
            M_cd.Sql = "select Distinct Prd_Bran from tb_Jumnum_Prd_List Where Prd_Group Like '%" & Replace(Me.Txt_Group.Text, "'", "''") & "%' AND Prd_Type Like '%" & Replace(Me.Txt_Prd_Type.Text, "'", "''") & "%' AND Prd_Bran Like '%" & Replace(Me.SearchControl3.Text, "'", "''") & "%' Order By Prd_Bran ASC"
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
            ListView2.Items.Clear()
            For n = 0 To dt.Rows.Count - 1
                Dim itms() As String = New String(2) {}
                itms(0) = ListView2.Items.Count + 1
                itms(1) = dt.Rows(n).Item("Prd_Bran").ToString
                Dim lvi As ListViewItem = New ListViewItem(itms)
                ListView2.Items.Add(lvi)
            Next
            For i = 0 To ListView2.Items.Count - 2 Step 2
                ListView2.Items(i).BackColor = Color.White  ' เปลี่ยนตามต้องการ
                ListView2.Items(i + 1).BackColor = Color.LightYellow
            Next
        Catch ex As Exception
        End Try
    End Sub
    Private Sub SearchControl4_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl4.KeyUp
        Call Reset_Listview3()
    End Sub
    Private Sub SearchControl4_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SearchControl4.ButtonPressed
        Me.SearchControl4.Text = ""
        Call Reset_Listview3()
    End Sub
    Friend Sub Reset_Listview3()
        Try

            ' Lists model names filtered by substring on all three entry boxes plus the model
            ' search text.
            M_cd.Sql = "select Distinct Prd_Name from tb_Jumnum_Prd_List Where Prd_Group Like '%" & Replace(Me.Txt_Group.Text, "'", "''") & "%' AND Prd_Type Like '%" & Replace(Me.Txt_Prd_Type.Text, "'", "''") & "%' AND Prd_Bran Like '%" & Replace(Me.Txt_Prd_Bran.Text, "'", "''") & "%' AND Prd_Name Like '%" & Replace(Me.SearchControl4.Text, "'", "''") & "%' Order By Prd_Name ASC"
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
            ListView3.Items.Clear()
            For n = 0 To dt.Rows.Count - 1
                Dim itms() As String = New String(2) {}
                itms(0) = ListView3.Items.Count + 1
                itms(1) = dt.Rows(n).Item("Prd_Name").ToString
                Dim lvi As ListViewItem = New ListViewItem(itms)
                ListView3.Items.Add(lvi)
            Next
            For i = 0 To ListView3.Items.Count - 2 Step 2
                ListView3.Items(i).BackColor = Color.White  ' เปลี่ยนตามต้องการ
                ListView3.Items(i + 1).BackColor = Color.LightYellow
            Next
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ListView1_Click(sender As Object, e As EventArgs) Handles ListView1.Click
        ' The model list is emptied even when no item is selected, so a click on blank space still
        ' clears it.
        ListView3.Items.Clear()
        If ListView1.SelectedItems.Count > 0 Then
            'Once the user click on item listview1
            Dim i As Integer = ListView1.FocusedItem.Index ' index ให้ตรงกับ index ของการเลือก
            M_Prd_Type = ListView1.Items(i).SubItems(1).Text
            Me.Txt_Prd_Type.Text = ListView1.Items(i).SubItems(1).Text
            ' Brands for the clicked type are loaded without the brand search text, unlike
            ' Reset_Listview2, which also applies SearchControl3.
            M_cd.Sql = "select Distinct Prd_Bran from tb_Jumnum_Prd_List Where Prd_Group Like '%" & Replace(Me.Txt_Group.Text, "'", "''") & "%' AND Prd_Type Like '%" & Replace(Me.Txt_Prd_Type.Text, "'", "''") & "%' Order By Prd_Bran ASC"
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
            ListView2.Items.Clear()
            For n = 0 To dt.Rows.Count - 1
                Dim itms() As String = New String(2) {}
                itms(0) = ListView2.Items.Count + 1
                itms(1) = dt.Rows(n).Item("Prd_Bran").ToString
                Dim lvi As ListViewItem = New ListViewItem(itms)
                ListView2.Items.Add(lvi)
            Next
            For i = 0 To ListView2.Items.Count - 2 Step 2
                ListView2.Items(i).BackColor = Color.White  ' เปลี่ยนตามต้องการ
                ListView2.Items(i + 1).BackColor = Color.LightYellow
            Next
        End If
        ListView1.Focus()
    End Sub
    Private Sub ListView2_Click(sender As Object, e As EventArgs) Handles ListView2.Click
        If ListView2.SelectedItems.Count > 0 Then
            Dim i As Integer = ListView2.FocusedItem.Index
            M_Prd_Bran = ListView2.Items(i).SubItems(1).Text
            Me.Txt_Prd_Bran.Text = ListView2.Items(i).SubItems(1).Text
            ' Unlike the brand load on a type click, this model load keeps the model search text
            ' in its filter.
            M_cd.Sql = "select Distinct Prd_Name from tb_Jumnum_Prd_List Where Prd_Group Like '%" & Replace(Me.Txt_Group.Text, "'", "''") & "%' AND Prd_Type Like '%" & Replace(Me.Txt_Prd_Type.Text, "'", "''") & "%' AND Prd_Bran Like '%" & Replace(Me.Txt_Prd_Bran.Text, "'", "''") & "%' AND Prd_Name Like '%" & Replace(Me.SearchControl4.Text, "'", "''") & "%' Order By Prd_Name ASC"
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
            ListView3.Items.Clear()
            For n = 0 To dt.Rows.Count - 1
                Dim itms() As String = New String(2) {}
                itms(0) = ListView3.Items.Count + 1
                itms(1) = dt.Rows(n).Item("Prd_Name").ToString
                Dim lvi As ListViewItem = New ListViewItem(itms)
                ListView3.Items.Add(lvi)
            Next
            For i = 0 To ListView3.Items.Count - 2 Step 2
                ListView3.Items(i).BackColor = Color.White  ' เปลี่ยนตามต้องการ
                ListView3.Items(i + 1).BackColor = Color.LightYellow
            Next
            ListView2.Focus()
        End If
    End Sub
    Private Sub ListView3_DoubleClick(sender As Object, e As EventArgs) Handles ListView3.DoubleClick
        With Ad_New_Jumnum

            ' Nothing happens unless Ad_New_Jumnum is currently shown, since the chosen model is
            ' only copied into that form.
            If .Visible = True Then

                ' Only users whose Chk_5 is "0" are blocked by a blank Code_ID; for them the
                ' pricing must be set for the group first.
                If Chk_5 = "0" Then
                    If Code_ID = "" Then
                        M_cd.msg_confirm("กรุณาตั้งค่า อัตตราค่าบริการก่อน !", "แจ้งเตือน")
                        Exit Sub
                    End If
                End If
                Try
                    If ListView3.SelectedItems.Count > 0 Then
                        Dim i As Integer = ListView3.FocusedItem.Index
                        Dim Prd_Name As String = ListView3.Items(i).SubItems(1).Text
                        ' The lookup filters on Prd_Name with the same group, type and brand filters
                        ' as the model list, and has no ORDER BY, so if several rows still match,
                        ' whichever row comes back first supplies type, brand and pricing. With the
                        ' LEFT JOIN, the pricing fields come back blank when the group has no price row.
                        M_cd.Sql = "select * from tb_Jumnum_Prd_List T1 Left join tb_Jumnum_Price T2 ON T1.Code_ID=T2.Code_ID Where T1.Prd_Name='" & Replace(Prd_Name, "'", "''") & "' AND T1.Prd_Group Like '%" & Replace(Me.Txt_Group.Text, "'", "''") & "%' AND T1.Prd_Type Like '%" & Replace(Me.Txt_Prd_Type.Text, "'", "''") & "%' AND T1.Prd_Bran Like '%" & Replace(Me.Txt_Prd_Bran.Text, "'", "''") & "%'"
                        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
                        ' An empty result makes Rows(0) throw; the Catch shows the message and
                        ' returns without closing this form.
                        .Txt_Prd_Type.Text = dt.Rows(0).Item("Prd_Type").ToString
                        .Txt_Prd_Bran.Text = dt.Rows(0).Item("Prd_Bran").ToString
                        .Txt_Prd_Name_Model.Text = Prd_Name
                        .Lbl_Code_ID.Text = dt.Rows(0).Item("Code_ID").ToString
                        .Txt_Type_Dok.Text = dt.Rows(0).Item("Type_Dok").ToString
                        .Txt_Qty_Day.Text = dt.Rows(0).Item("Qty_Day").ToString
                        .Txt_Bath_Day.Text = dt.Rows(0).Item("Bath_Day").ToString
                        .Txt_Persen_Price.Text = dt.Rows(0).Item("Persen_Price").ToString
                        .Txt_Type_pay.Text = dt.Rows(0).Item("Type_pay").ToString
                        .Txt_Prd_id.Focus()
                    End If
                Catch ex As Exception
                    M_cd.msg_confirm("เลือกรายการ ผิดพลาด!" & ex.Message, "แจ้งเตือน")
                    Exit Sub
                End Try

                ' Reached after a successful copy and also when no model is selected, so the form
                ' closes in both cases.
                Me.Close()
            End If

        End With

    End Sub

    Private Sub Btn_Delete_item_Click(sender As Object, e As EventArgs) Handles Btn_Delete_item.Click
        ' Deletes only when a model row is selected; the name comes from the focused item's second
        ' column.
        If ListView3.SelectedItems.Count > 0 Then
            Dim i As Integer = ListView3.FocusedItem.Index ' index ให้ตรงกับ index ของการเลือก
            Dim Prd_Name As String = ListView3.Items(i).SubItems(1).Text
            If M_cd.confirm("คุณต้องการลบรายการ (  " & Prd_Name & "  ) คุณต้องการดำเนินการใช่หรือไม่ ใช่หรือไม่ ? ", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            Try
                ' The delete matches Prd_Name within the same group, type and brand filters as the
                ' model list.
                M_cd.Sql = "delete from tb_Jumnum_Prd_List Where Prd_Name='" & Replace(Prd_Name, "'", "''") & "' AND Prd_Group Like '%" & Replace(Me.Txt_Group.Text, "'", "''") & "%' AND Prd_Type Like '%" & Replace(Me.Txt_Prd_Type.Text, "'", "''") & "%' AND Prd_Bran Like '%" & Replace(Me.Txt_Prd_Bran.Text, "'", "''") & "%'"
                If M_cd.cmd_excuteNonquery = 0 Then
                    Exit Sub
                Else
                    ' Reset_Listview1 empties the brand and model lists before reloading the
                    ' types, so the next two calls must follow it to refill them.
                    Call Reset_Listview1()
                    Call Reset_Listview2()
                    Call Reset_Listview3()
                    M_cd.msg_ok("ลบรายการข้อมูล สำเร็จ", "สำเร็จ")
                End If
            Catch ex As Exception
                M_cd.msg_confirm("กระบวนการ ลบ ผิดพลาด !", "แจ้งเตือน")
                Exit Sub
            End Try
        End If
    End Sub

End Class
