''' <summary>
''' Maintains the service-rate records in tb_Jumnum_Price. It lists and filters them, adds new ones
''' with a generated Code_ID, edits or deletes the clicked row, and hands a chosen rate to one of
''' two other forms. Form load reads the current user's Chk_5 flag, and that flag decides whether
''' the row context menu allows update and delete. Clicking a row's "..." cell copies that row into
''' the form-level fields, and Update_List and Btn_Del1_Click then act on those fields. Which form
''' receives a selected rate depends on the window title (Me.Text).
''' </summary>
Public Class Ad_New_Jumnum_Price
    ''' <summary>
    ''' Permission flag copied from tb_User_Account at load. Only the exact string "1" enables the
    ''' update and delete menu items.
    ''' </summary>
    Dim CHK_5 As String
    ''' <summary>
    ''' Code_ID is set both by a "..." click and by a double-click. It is the key for update, delete
    ''' and selection, so each of those acts on whichever row was touched last.
    ''' </summary>
    Dim Code_ID As String
    ''' <summary>
    ''' Name, Qty_Day, Persen_Price, Type_Dok, Type_pay and Bath_Day are filled only by the "..."
    ''' click, as text taken from grid columns 3 through 8.
    ''' </summary>
    Dim Name As String
    Dim Qty_Day As String
    Dim Persen_Price As String
    Dim Type_Dok As String
    Dim Type_pay As String
    Dim Bath_Day As String
    Private Sub Ad_New_Jumnum_Price_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Reset_Listview1()
        ' Fetches the account row for the username and shop shown in the main form's status bar.
        ' Quotes are doubled before the values are placed in the SQL text.
        M_cd.Sql = "select * from tb_User_Account where Username='" & Replace(Frm_main.StatusLabel_Username.Text, "'", "''") & "' AND Shop_ID ='" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "'"
        Dim DT As DataTable = M_cd.cmd_excuteTeDataTable()
        ' Rows(0) requires a matching account row; an empty result throws here.
        CHK_5 = DT.Rows(0).Item("Chk_5").ToString
        With DataGridView1
            .Font = New System.Drawing.Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            ' Only the first two columns get fixed widths; the rest keep their designer widths.
            .Columns(0).Width = 40
            .Columns(1).Width = 40
        End With

    End Sub
    Private Sub Txt_Name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Name.KeyPress
        ' The Enter key moves through the entry fields in order (name, days, rate, fine) and
        ' finally lands on the OK button. Setting Handled stops the key from reaching the textbox.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Qty_Day.Focus()
            Txt_Qty_Day.SelectAll()
        End If
    End Sub

    Private Sub Txt_Qty_Day_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Qty_Day.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Persen.Focus()
            Txt_Persen.SelectAll()
        End If
    End Sub

    Private Sub Txt_Persen_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Persen.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Bath_Day.Focus()
            Txt_Bath_Day.SelectAll()
        End If
    End Sub

    Private Sub Txt_Bath_Day_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Bath_Day.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Btn_OK.Focus()
        End If
    End Sub

    Private Sub Btn_OK_Click(sender As Object, e As EventArgs) Handles Btn_OK.Click
        ' Validation runs in on-screen order and stops at the first failure, focusing the field at
        ' fault. IsNumeric checks that the later CDbl conversions will succeed.
        If Txt_Name.Text = "" Then
            Txt_Name.Focus()
            M_cd.msg_confirm("กรุณาใส่ ชื่ออัตรา !", "แจ้งเตือน")
            Exit Sub
        End If
        If IsNumeric(Txt_Qty_Day.Text) = False Then
            M_cd.msg_confirm("กรุณาใส่ จำนวนวัน ให้ถูกต้อง !", "แจ้งเตือน")
            Txt_Qty_Day.Focus()
            Txt_Qty_Day.SelectAll()
            Exit Sub
        End If
        If IsNumeric(Txt_Persen.Text) = False Then
            M_cd.msg_confirm("กรุณาใส่ อัตราค่าบริการ ให้ถูกต้อง !", "แจ้งเตือน")
            Txt_Persen.Focus()
            Txt_Persen.SelectAll()
            Exit Sub
        End If
        If IsNumeric(Txt_Bath_Day.Text) = False Then
            M_cd.msg_confirm("กรุณาใส่ ค่าปรับ ให้ถูกต้อง !", "แจ้งเตือน")
            Txt_Bath_Day.Focus()
            Txt_Bath_Day.SelectAll()
            Exit Sub
        End If
        If Txt_Type_Dok.Text = "" Then
            Txt_Type_Dok.Focus()
            M_cd.msg_confirm("กรุณาใส่ การคิดตอกตาม.. !", "แจ้งเตือน")
            Exit Sub
        End If
        ' The new Code_ID is today's yyMMdd string followed by a running number of at least three
        ' digits. An empty table starts that number at 001.
        M_cd.Sql = "select count(Code_ID) from tb_Jumnum_Price"
        Dim MyPay_ID As String
        If M_cd.cmd_excuteScalar() > 0 Then
            ' Sorting by length first and then by text picks the numerically largest slice among
            ' the candidates. For example, "100" sorts above "99", whereas a plain text sort would
            ' put "99" first.
            M_cd.Sql = "select TOP(1) getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd, Code_ID,SUBSTRING(Code_ID,CHARINDEX('',Code_ID)+7,6)as Maxid from tb_Jumnum_Price Order by LEN(SUBSTRING(Code_ID,CHARINDEX('',Code_ID)+7,6)) DESC, SUBSTRING(Code_ID,CHARINDEX('',Code_ID)+7,6) DESC"

            Dim DT As DataTable = M_cd.cmd_excuteTeDataTable()
            Dim PAY_ID As String = DT.Rows(0).Item("YYMMdd")
            ' The Maxid text is converted to a number and incremented, then padded to three
            ' digits. For example, Maxid "41" becomes 42 and then "042", so the ID is the date
            ' string & "042". At 999 the result is "1000", which PadLeft leaves as it is.
            Dim Case_ As Integer = DT.Rows(0).Item("Maxid") + 1
            Dim Nember_ID = Case_.ToString.PadLeft(3, "0")
            MyPay_ID = PAY_ID & Nember_ID
        Else
            M_cd.Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd"

            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
            Dim PAY_ID As String = dt.Rows(0).Item("YYMMdd")
            MyPay_ID = PAY_ID & "001"
        End If
        ' Rate names must be unique. This check runs after the ID has been built but before the
        ' user is asked to confirm.
        M_cd.Sql = "select count(Name) from tb_Jumnum_Price Where Name='" & Replace(Txt_Name.Text, "'", "''") & "'"
        If M_cd.cmd_excuteScalar() > 0 Then
            Txt_Name.Focus()
            Txt_Name.SelectAll()
            M_cd.msg_confirm("ชื่อรายการนี้มีอยู่แล้ว กรุณาตั่งชื่ออัตราใหม่ !", "แจ้งเตือน")
            Exit Sub
        End If
        ' Only a No answer cancels; any other result goes on to the insert.
        If M_cd.confirm("คุณไม่ต้องการบันทึกข้อมูล ใช่หรือไม่ ? ", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If

        M_cd.connect()
        M_cd.Sql = "insert into tb_Jumnum_Price (Code_ID,Name,Qty_Day,Persen_Price,Bath_Day,Type_Dok)values(@Code_ID, @Name,@Qty_Day,@Persen_Price,@Bath_Day,@Type_Dok)"

        ' An empty connection-switch setting sends the command through Cn; any other value sends
        ' it through Cn2. Every parameterised write in this form uses the same choice.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("Code_ID", MyPay_ID)
        M_cd.cmd.Parameters.AddWithValue("Name", Txt_Name.Text)
        ' Numeric fields are stored as Double. They were already validated with IsNumeric above.
        M_cd.cmd.Parameters.AddWithValue("Qty_Day", CDbl(Txt_Qty_Day.Text))
        M_cd.cmd.Parameters.AddWithValue("Persen_Price", CDbl(Txt_Persen.Text))
        M_cd.cmd.Parameters.AddWithValue("Bath_Day", CDbl(Txt_Bath_Day.Text))
        M_cd.cmd.Parameters.AddWithValue("Type_Dok", Txt_Type_Dok.Text)

        ' A zero row count stops the save with an error. On success the grid is reloaded and the
        ' entry fields are returned to their defaults.
        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_error("ไม่สามารถ insert into tb_Jumnum_Price ได้ !", "ผิดพลาด")
            Exit Sub
        Else
            Reset_Listview1()
            Crea_textbox()
        End If
    End Sub
    ''' <summary>
    ''' Puts the entry fields back to their defaults: a blank name, 7 days, and 0.00 for the rate
    ''' and the fine. Txt_Type_Dok is left as it was.
    ''' </summary>
    Private Sub Crea_textbox()
        Txt_Name.Text = ""
        Txt_Qty_Day.Text = "7"
        Txt_Persen.Text = "0.00"
        Txt_Bath_Day.Text = "0.00"
        Txt_Name.Focus()
    End Sub

    ''' <summary>
    ''' Every key release in the search box re-runs the filtered query.
    ''' </summary>
    Private Sub SearchControl1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SearchControl1.KeyUp
        Call Reset_Listview1()
    End Sub
    ''' <summary>
    ''' The search control's button clears the filter text and reloads, which shows every rate
    ''' again.
    ''' </summary>
    Private Sub SearchControl1_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SearchControl1.ButtonPressed
        SearchControl1.Text = ""
        Call Reset_Listview1()
    End Sub
    ''' <summary>
    ''' Rebuilds the grid row by row from a LIKE '%text%' query on Name, sorted by Code_ID. Friend
    ''' access lets other forms call it.
    ''' </summary>
    Friend Sub Reset_Listview1()
        M_cd.Sql = "select * from tb_Jumnum_Price Where Name Like '%" & Replace(SearchControl1.Text, "'", "''") & "%' Order By Code_ID ASC"
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

        With DataGridView1
            ' Rows are cleared first, so a failed or empty query leaves the grid empty rather than
            ' stale.
            .Rows.Clear()
            If dt.Rows.Count > 0 Then
                Dim i As Integer
                For i = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 25
                    ' Column 1 holds a display sequence starting at 1, not a database value.
                    .Rows(i).Cells(1).Value = i + 1
                    .Rows(i).Cells(2).Value = dt.Rows(i).Item("Code_ID").ToString
                    .Rows(i).Cells(3).Value = dt.Rows(i).Item("Name").ToString
                    .Rows(i).Cells(4).Value = dt.Rows(i).Item("Qty_Day").ToString
                    .Rows(i).Cells(5).Value = dt.Rows(i).Item("Persen_Price").ToString

                    ' Columns 6 and 7 are replaced per row with combo cells. Their text colour
                    ' flags the value: blue for ตามงวด or ไม่หักดอก, red for anything else.
                    Dim cbc As New DataGridViewComboBoxCell()
                    cbc.FlatStyle = FlatStyle.Flat


                    If dt.Rows(i).Item("Type_Dok").ToString = "ตามงวด" Then
                        cbc.Style.ForeColor = System.Drawing.Color.Blue
                    Else
                        cbc.Style.ForeColor = System.Drawing.Color.Red
                    End If
                    ' The value is set before the items are added. A stored value that is not
                    ' among the three items raises DataError, which is handled below.
                    cbc.Value = dt.Rows(i).Item("Type_Dok").ToString
                    cbc.Items.Add("ตามงวด")
                    cbc.Items.Add("ตามวัน")
                    cbc.Items.Add("ตามเดือน")
                    .Item(6, i) = cbc

                    Dim cbc1 As New DataGridViewComboBoxCell()
                    cbc1.FlatStyle = FlatStyle.Flat


                    If dt.Rows(i).Item("Type_pay").ToString = "ไม่หักดอก" Then
                        cbc1.Style.ForeColor = System.Drawing.Color.Blue
                    Else
                        cbc1.Style.ForeColor = System.Drawing.Color.Red
                    End If
                    cbc1.Value = dt.Rows(i).Item("Type_pay").ToString
                    cbc1.Items.Add("หักดอก")
                    cbc1.Items.Add("ไม่หักดอก")
                    .Item(7, i) = cbc1


                    .Rows(i).Cells(8).Value = dt.Rows(i).Item("Bath_Day").ToString

                Next
            End If
        End With
    End Sub


    ''' <summary>
    ''' When a combo cell holds a value missing from its item list, that value is added to the list
    ''' and the exception is suppressed. This covers unexpected or empty Type_Dok and Type_pay
    ''' values, so the grid shows them instead of throwing.
    ''' </summary>
    Private Sub DataGridView1_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        If (e.Exception.Message = "DataGridViewComboBoxCell value is not valid.") Then
            Dim value As Object = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
            Dim cell As DataGridViewComboBoxCell = TryCast(Me.DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex), DataGridViewComboBoxCell)
            If cell IsNot Nothing AndAlso Not cell.Items.Contains(value) Then
                cell.Items.Add(value)
                e.ThrowException = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only cells in the column headed "..." react. The whole row is copied into the form-level
    ''' fields that Update_List and Btn_Del1_Click later read. Because of this, edits typed into
    ''' grid cells before the click are what an update saves.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try
            With DataGridView1
                If .Columns(e.ColumnIndex).HeaderText = "..." Then

                    Code_ID = .Rows(e.RowIndex).Cells(2).Value
                    Name = .Rows(e.RowIndex).Cells(3).Value
                    Qty_Day = .Rows(e.RowIndex).Cells(4).Value
                    Persen_Price = .Rows(e.RowIndex).Cells(5).Value
                    Type_Dok = .Rows(e.RowIndex).Cells(6).Value
                    Type_pay = .Rows(e.RowIndex).Cells(7).Value
                    Bath_Day = .Rows(e.RowIndex).Cells(8).Value

                    ' A String compared with Nothing in VB is treated as empty, so rows with an
                    ' empty Code_ID show no menu.
                    If Code_ID <> Nothing Then
                        Dim ClickPosition As Point = New Point(MousePosition.X, MousePosition.Y)
                        ' The menu opens at the current screen cursor position.
                        ContextMenuStrip1.Show(ClickPosition)
                    End If
                End If
            End With
        Catch ex As Exception
            M_cd.msg_confirm("ผิดพลาด ! " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub


    Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Enabling the items is recomputed on every opening, so a Chk_5 value other than "1"
        ' always leaves update and delete disabled.
        If CHK_5 = "1" Then
            Btn_Update.Enabled = True
            Btn_Del1.Enabled = True
        Else
            Btn_Update.Enabled = False
            Btn_Del1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Uses whatever Code_ID was last set by a click or double-click.
    ''' </summary>
    Private Sub Btn_Select_OK_Click(sender As Object, e As EventArgs) Handles Btn_Select_OK.Click
        Select_List_OK()
    End Sub

    Private Sub DataGridView1_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDoubleClick
        ' A negative row index means the header was double-clicked, so nothing is selected.
        If e.RowIndex < 0 Then Exit Sub
        With DataGridView1
            Code_ID = .Rows(e.RowIndex).Cells(2).Value
            If Code_ID <> Nothing Then
                Call Select_List_OK()
            End If
        End With
    End Sub

    ''' <summary>
    ''' Colours the type selector by its value: blue for ตามงวด, red for ตามวัน, black for ตามเดือน.
    ''' </summary>
    Private Sub Txt_Type_Dok_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Type_Dok.SelectedIndexChanged
        If Txt_Type_Dok.Text = "ตามงวด" Then
            Txt_Type_Dok.ForeColor = System.Drawing.Color.Blue
        ElseIf Txt_Type_Dok.Text = "ตามวัน" Then
            Txt_Type_Dok.ForeColor = System.Drawing.Color.Red
        ElseIf Txt_Type_Dok.Text = "ตามเดือน" Then
            Txt_Type_Dok.ForeColor = System.Drawing.Color.Black
        End If
    End Sub

    ''' <summary>
    ''' The window title decides the mode. A title matching neither branch does nothing and leaves
    ''' the form open.
    ''' </summary>
    Private Sub Select_List_OK()
        If Me.Text = "เลือกอัตตราค่าบริการให้กับกลุ่มสินค้า" Then

            M_cd.connect()
            ' Points every tb_Jumnum_Prd_List row of the group named in Lbl_Group_Name at the
            ' chosen rate. Zero updated rows reports an error and leaves the form open.
            M_cd.Sql = "update tb_Jumnum_Prd_List set Code_ID=@Code_ID Where Prd_Group=@Prd_Group"

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If
            M_cd.cmd.Parameters.Clear()
            M_cd.cmd.Parameters.AddWithValue("Prd_Group", Lbl_Group_Name.Text)
            M_cd.cmd.Parameters.AddWithValue("Code_ID", Code_ID)

            If M_cd.cmd.ExecuteNonQuery = 0 Then
                M_cd.msg_error("ผิดพลาด ได้ !", "ผิดพลาด")
                Exit Sub
            End If
            ' Clears the product form's three lists and reloads its grid so the new rate shows
            ' there before this form closes.
            With Ad_New_Jumnum_Product
                .ListView1.Items.Clear()
                .ListView2.Items.Clear()
                .ListView3.Items.Clear()
                .Reset_Gridview1()
            End With
            Me.Close()
        ElseIf Me.Text = "เลือกอัตตราค่าบริการให้กับใบสัญญา" Then

            ' Copies the chosen rate's fields onto the contract form. Rows(0) requires the Code_ID
            ' to still exist in the table.
            M_cd.Sql = "select * from tb_Jumnum_Price Where Code_ID='" & Replace(Code_ID, "'", "''") & "'"
            Dim DT As DataTable = M_cd.cmd_excuteTeDataTable()
            With Ad_New_Jumnum
                .Lbl_Code_ID.Text = DT.Rows(0).Item("Code_ID").ToString
                .Txt_Type_Dok.Text = DT.Rows(0).Item("Type_Dok").ToString
                .Txt_Qty_Day.Text = DT.Rows(0).Item("Qty_Day").ToString
                .Txt_Bath_Day.Text = DT.Rows(0).Item("Bath_Day").ToString
                .Txt_Persen_Price.Text = DT.Rows(0).Item("Persen_Price").ToString
                .Txt_Type_pay.Text = DT.Rows(0).Item("Type_pay").ToString
            End With
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Restores the entry defaults through Crea_textbox.
    ''' </summary>
    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs)
        Call Crea_textbox()
    End Sub
    Private Sub Btn_Update_Click(sender As Object, e As EventArgs) Handles Btn_Update.Click
        Call Update_List()
    End Sub

    ''' <summary>
    ''' Writes the row captured by the last "..." click back under its Code_ID. The numeric fields
    ''' must be numeric text, or CDbl throws.
    ''' </summary>
    Private Sub Update_List()

        ' Only a No answer cancels, matching the save flow.
        If M_cd.confirm("คุณไม่ต้องการอัพเดทรายการ ( " & Code_ID & " ) ใช่หรือไม่ ? ", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If

        M_cd.connect()
        M_cd.Sql = "update tb_Jumnum_Price set Name=@Name,Qty_Day=@Qty_Day,Persen_Price=@Persen_Price,Bath_Day=@Bath_Day,Type_Dok=@Type_Dok,Type_pay=@Type_pay where Code_ID=@Code_ID"

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("Code_ID", Code_ID)
        M_cd.cmd.Parameters.AddWithValue("Name", Name)
        M_cd.cmd.Parameters.AddWithValue("Qty_Day", CDbl(Qty_Day))
        M_cd.cmd.Parameters.AddWithValue("Persen_Price", CDbl(Persen_Price))
        M_cd.cmd.Parameters.AddWithValue("Bath_Day", CDbl(Bath_Day))
        M_cd.cmd.Parameters.AddWithValue("Type_Dok", Type_Dok)
        M_cd.cmd.Parameters.AddWithValue("Type_pay", Type_pay)

        ' After a successful update the grid is reloaded, which discards any other unsaved cell
        ' edits.
        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_error("ไม่สามารถ update ได้ !", "ผิดพลาด")
            Exit Sub
        Else
            Call Reset_Listview1()
            Call Crea_textbox()
            M_cd.msg_ok("อัพเดทรายการสำเร็จ", "สำเร็จ")
        End If

    End Sub

    Private Sub Btn_Del1_Click(sender As Object, e As EventArgs) Handles Btn_Del1.Click

        ' The prompt shows the name captured from the clicked row. Only a Yes answer deletes.
        If M_cd.confirm("  เอารายการ" & Name & "  ออกจากตาราง  " & vbCrLf &
        vbCrLf &
        " ใช่หรือไม่ !", "ยืนยัน") = MsgBoxResult.Yes Then


            ' Deletes by the captured Code_ID. Zero affected rows reports an error and skips the
            ' sound and the reload.
            M_cd.Sql = "delete from tb_Jumnum_Price Where Code_ID='" & Replace(Code_ID, "'", "''") & "'"
            If M_cd.cmd_excuteNonquery() = 0 Then
                M_cd.msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
                Exit Sub
            End If
            M_gn.PlaySoundEffect_Delete()
            Reset_Listview1()
            M_cd.msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
        End If
    End Sub

    ''' <summary>
    ''' Every keystroke in the type selector is swallowed, so its value can only come from choosing
    ''' a list item.
    ''' </summary>
    Private Sub Txt_Prd_Alert_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Type_Dok.KeyPress
        e.Handled = True
    End Sub

End Class
