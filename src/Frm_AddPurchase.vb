''' <summary>
''' Maintains a list of address records stored in TB_AddPurchase, with one form that both adds and
''' edits entries and can delete them. Get_Data fills ListView1 from the table, clicking a row loads
''' it into the text boxes, and Btn_Save then either inserts or updates it. The save mode is carried
''' only by Btn_Save's caption, which ListView1_Click and Clear_TextBox switch. Each query is staged
''' in the shared Sql variable just before the cmd_ helper call that follows it. The integer RowsID
''' is computed by genarate_ID_Auto and later written by Insert_into.
''' </summary>
Public Class Frm_AddPurchase
    'run ID_Auto
    Dim RowsID As Integer = 0

#Region "Load"
    ''' <summary>
    ''' Before the ListView is filled, the form reads the logged-in user's account row by the name
    ''' shown on Frm_main. That row decides whether the delete command starts enabled.
    ''' </summary>
    Private Sub Frm_AddPurchase_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Icon = My.Resources.Resources.Home_icon
        Get_Data()
        'เช็ค หรือ ยกเลิก  ของ ContextMenuStrip1
        Sql = "select * from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"

        Dim dsUseraccount As DataTable = cmd_excuteTeDataTable()

        ' Flag Chk_12 set to "1" grants delete permission; any other value disables the button.
        ' The same check runs again in ContextMenuStrip1_Opening.
        If dsUseraccount.Rows(0)("Chk_12") = "1" Then
            Btn_Delete.Enabled = True

        Else
            Btn_Delete.Enabled = False
        End If

    End Sub

#End Region
#Region "Save"
    Private Sub txt_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_ID.KeyPress
        ' Swallowing every keystroke makes the ID read-only to typing, so it can only come from
        ' genarate_ID_Auto or from selecting a listed row.
        e.Handled = True
    End Sub

    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        Clear_TextBox()
    End Sub
    Private Sub txt_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_ID.ButtonClick
        genarate_ID_Auto()
    End Sub
    ''' <summary>
    ''' Derives the next numeric key from the largest RowsID already stored and shows it as the code
    ''' "AD" plus at least three zero-padded digits. The count query first separates an empty table,
    ''' where Max would return no usable value.
    ''' </summary>
    Friend Sub genarate_ID_Auto()
        Try

            Sql = "select count(RowsID) from TB_AddPurchase"

            If cmd_excuteScalar() > 0 Then
                Sql = "select Max(RowsID)as MaxID,getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd from TB_AddPurchase"
                Dim dsAdd As DataTable = cmd_excuteTeDataTable()
                ' For example, if the largest stored RowsID is 41, RowsID becomes 42 and the ID
                ' shown is "AD042". From 1000 upward, the padding adds nothing, giving "AD1000".
                RowsID = dsAdd.Rows(0)("Maxid") + 1
                txt_ID.Text = "AD" & RowsID.ToString.PadLeft(3, "0"c)
            Else
                ' With an empty table, numbering starts at 1, which matches the "AD001" shown
                ' below.
                RowsID = 1
                Sql = "select getdate()as To_day,format(Getdate(),'yyMMdd','TH')as YYMMdd"
                Dim dsAdd As DataTable = cmd_excuteTeDataTable()

                txt_ID.Text = "AD001"
            End If
        Catch ex As Exception
            msg_error(" รันหมายเลขผิดพลาด !" & ex.Message, "ผิดพลาด")
        End Try


    End Sub
    ''' <summary>
    ''' Fields are checked in form order, and only the first empty one is reported and focused. All
    ''' seven address lines and the postcode are required.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click

        If txt_ID.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ID !", "แจ้งเตือน")
            txt_ID.Focus()
            Return
        End If


        If Txt_Add1.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")
            Txt_Add1.Focus()
            Return

        ElseIf Txt_Add2.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")
            Txt_Add2.Focus()
            Return
        ElseIf Txt_Add3.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")
            Txt_Add3.Focus()
            Return
        ElseIf Txt_Add4.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")

            Txt_Add4.Focus()
            Return

        ElseIf Txt_Add5.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")

            Txt_Add5.Focus()
            Return
        ElseIf Txt_Add6.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")

            Txt_Add6.Focus()
            Return
        ElseIf Txt_Add7.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ที่อยู่ให้ครบ !", "แจ้งเตือน")

            Txt_Add7.Focus()
            Return
        ElseIf Txt_Post_ID.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล รหัสไปรษณีย์ !", "แจ้งเตือน")

            Txt_Post_ID.Focus()
            Return
        End If

        ' The caption text doubles as the mode flag. "บันทึกข้อมูล" (set by Clear_TextBox) means
        ' insert and "แก้ใขข้อมูล" (set by ListView1_Click) means update. Changing either caption
        ' string here without also changing it in those methods would make Save do nothing.
        If Btn_Save.Text = "บันทึกข้อมูล" Then

            ' Only inserts are checked for a duplicate AD_ID. Updates reuse the key of the loaded
            ' row, since txt_ID is disabled while editing.
            Sql = "select count (*) from TB_AddPurchase where AD_ID='" & txt_ID.Text.Replace("'", "''") & "'"
            If cmd_excuteScalar() > 0 Then
                msg_confirm("รหัสซ้ำ คุณไม่สามารถเพิ่ม ID ซ้ำกันได้ !", "แจ้งเตือน")
                txt_ID.Select()
                Return
            End If

            If confirm("คุณต้องการเพิ่มข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then

                Return
            End If
            Insert_into()

        ElseIf Btn_Save.Text = "แก้ใขข้อมูล" Then

            If confirm("คุณต้องการแก้ใขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then

                Return
            End If
            Update_Table()
        End If


    End Sub
    ''' <summary>
    ''' Writes the form as a new row. RowsID is not read from the form but from the value left by
    ''' the most recent genarate_ID_Auto call, so that call must happen before this one.
    ''' </summary>
    Private Sub Insert_into()

        Cursor.Current = Cursors.WaitCursor
        connect()

        Sql = "insert into TB_AddPurchase (RowsID,AD_ID,AD_ad1,AD_ad2,AD_ad3,AD_ad4,AD_ad5,AD_ad6,AD_ad7,AD_Post_ID) values(@RowsID,@AD_ID,@AD_ad1,@AD_ad2,@AD_ad3,@AD_ad4,@AD_ad5,@AD_ad6,@AD_ad7,@AD_Post_ID)"

        ' An empty connection-switch setting selects connection Cn, and any other value selects
        ' Cn2. Update_Table makes the same choice.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else

            cmd = New SqlClient.SqlCommand(Sql, Cn2)

        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("RowsID", RowsID)
        cmd.Parameters.AddWithValue("AD_ID", txt_ID.Text)
        cmd.Parameters.AddWithValue("AD_ad1", Txt_Add1.Text)
        cmd.Parameters.AddWithValue("AD_ad2", Txt_Add2.Text)
        cmd.Parameters.AddWithValue("AD_ad3", Txt_Add3.Text)
        cmd.Parameters.AddWithValue("AD_ad4", Txt_Add4.Text)
        cmd.Parameters.AddWithValue("AD_ad5", Txt_Add5.Text)
        cmd.Parameters.AddWithValue("AD_ad6", Txt_Add6.Text)
        cmd.Parameters.AddWithValue("AD_ad7", Txt_Add7.Text)
        cmd.Parameters.AddWithValue("AD_Post_ID", Txt_Post_ID.Text)

        ' When no row is affected, the form is left as it is so the user can retry. On success,
        ' the list is refreshed and the form is reset, which also produces a fresh ID.
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("เพิ่มข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            Get_Data()
            msg_ok("เพิ่มข้อมูล สำเร็จ", "สำเร็จ")

            Clear_TextBox()

        End If

    End Sub
    ''' <summary>
    ''' Overwrites the seven address lines and postcode of the row whose AD_ID matches txt_ID.
    ''' RowsID and AD_ID themselves are never changed here.
    ''' </summary>
    Private Sub Update_Table()

        Cursor.Current = Cursors.WaitCursor
        connect()

        Sql = "Update TB_AddPurchase Set AD_ad1=@AD_ad1,AD_ad2=@AD_ad2,AD_ad3=@AD_ad3,AD_ad4=@AD_ad4,AD_ad5=@AD_ad5,AD_ad6=@AD_ad6,AD_ad7=@AD_ad7,AD_Post_ID=@AD_Post_ID Where AD_ID=@AD_ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else

            cmd = New SqlClient.SqlCommand(Sql, Cn2)

        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("AD_ID", txt_ID.Text)
        cmd.Parameters.AddWithValue("AD_ad1", Txt_Add1.Text)
        cmd.Parameters.AddWithValue("AD_ad2", Txt_Add2.Text)
        cmd.Parameters.AddWithValue("AD_ad3", Txt_Add3.Text)
        cmd.Parameters.AddWithValue("AD_ad4", Txt_Add4.Text)
        cmd.Parameters.AddWithValue("AD_ad5", Txt_Add5.Text)
        cmd.Parameters.AddWithValue("AD_ad6", Txt_Add6.Text)
        cmd.Parameters.AddWithValue("AD_ad7", Txt_Add7.Text)
        cmd.Parameters.AddWithValue("AD_Post_ID", Txt_Post_ID.Text)

        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("แก้ใขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            Get_Data()
            msg_ok("แก้ใขข้อมูล สำเร็จ", "สำเร็จ")
            Clear_TextBox()

        End If

    End Sub
    ''' <summary>
    ''' Rebuilds ListView1 from the whole table, sorted by AD_ID. Each item has a running number,
    ''' the AD_ID, and the address lines joined by spaces. ListView1_Click and Btn_Delete_Click
    ''' depend on the AD_ID being in sub-item 1.
    ''' </summary>
    Friend Sub Get_Data()
        Cursor.Current = Cursors.WaitCursor

        Sql = String.Format("select * from TB_AddPurchase Order By AD_ID ASC ")
        Dim dsAdd As DataTable = cmd_excuteTeDataTable()

        ListView1.Items.Clear()
        For i = 0 To dsAdd.Rows.Count - 1

            Dim arr(3) As String
            ' The count is read before the item is added, so the numbering is 1-based and follows
            ' the sorted order, not RowsID.
            arr(0) = ListView1.Items.Count + 1
            arr(1) = dsAdd.Rows(i)("AD_ID").ToString
            ' The postcode is not part of the displayed text. Empty lines still contribute their
            ' separating space.
            arr(2) = dsAdd.Rows(i)("AD_ad1").ToString & " " & dsAdd.Rows(i)("AD_ad2").ToString & " " & dsAdd.Rows(i)("AD_ad3").ToString & " " & dsAdd.Rows(i)("AD_ad4").ToString & " " & dsAdd.Rows(i)("AD_ad5").ToString & " " & dsAdd.Rows(i)("AD_ad6").ToString & " " & dsAdd.Rows(i)("AD_ad7").ToString

            Dim itm As ListViewItem
            itm = New ListViewItem(arr)
            ListView1.Items.Add(itm)
        Next

        ' Rows are striped in pairs. With 5 items, i takes the values 0 and 2, so items 0 to 3 are
        ' coloured and the last, unpaired item keeps the default colour.
        For i As Integer = 0 To ListView1.Items.Count - 2 Step 2

            ListView1.Items(i).BackColor = Color.White
            ListView1.Items(i + 1).BackColor = Color.LightYellow
        Next

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Loads the focused row back into the form by looking up its AD_ID again, rather than parsing
    ''' the joined address text, and then switches the form into edit mode.
    ''' </summary>
    Private Sub ListView1_Click(sender As Object, e As EventArgs) Handles ListView1.Click
        Cursor.Current = Cursors.WaitCursor

        If ListView1.SelectedItems.Count > 0 Then
            Dim i As Integer
            i = ListView1.FocusedItem.Index

            Dim ID As String

            ID = ListView1.Items(i).SubItems(1).Text

            Sql = "select * from TB_AddPurchase Where AD_ID='" & ID.Replace("'", "''") & "'"
            Dim dsAdd As DataTable = cmd_excuteTeDataTable()

            txt_ID.Text = dsAdd.Rows(0)("AD_ID").ToString
            Txt_Add1.Text = dsAdd.Rows(0)("AD_ad1").ToString
            Txt_Add2.Text = dsAdd.Rows(0)("AD_ad2").ToString
            Txt_Add3.Text = dsAdd.Rows(0)("AD_ad3").ToString
            Txt_Add4.Text = dsAdd.Rows(0)("AD_ad4").ToString
            Txt_Add5.Text = dsAdd.Rows(0)("AD_ad5").ToString
            Txt_Add6.Text = dsAdd.Rows(0)("AD_ad6").ToString
            Txt_Add7.Text = dsAdd.Rows(0)("AD_ad7").ToString
            Txt_Post_ID.Text = dsAdd.Rows(0)("AD_Post_ID").ToString

            ' Locking the ID keeps the key used by Update_Table's WHERE clause equal to the loaded
            ' row.
            txt_ID.Enabled = False
            Btn_Save.Text = "แก้ใขข้อมูล"
            Btn_Save.ForeColor = Color.Red
        Else
            msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
        End If
    End Sub

    Private Sub Frm_Loan_Adnew_EM_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Clear_TextBox()
    End Sub
    ''' <summary>
    ''' Returns the form to insert mode: the fields are cleared, the caption is reset (which the
    ''' Save handler reads as the mode), and a new ID and RowsID are generated. It runs after each
    ''' successful save, on Reset and when the form closes.
    ''' </summary>
    Private Sub Clear_TextBox()
        txt_ID.Text = ""
        txt_ID.Enabled = True
        Btn_Save.Text = "บันทึกข้อมูล"
        Btn_Save.ForeColor = Color.Blue
        Txt_Add1.Text = ""
        Txt_Add2.Text = ""
        Txt_Add3.Text = ""
        Txt_Add4.Text = ""
        Txt_Add5.Text = ""
        Txt_Add6.Text = ""
        Txt_Add7.Text = ""
        Txt_Post_ID.Text = ""

        genarate_ID_Auto()
        Btn_Save.Enabled = True


    End Sub
#End Region
#Region "Enter KeyPress"
    Private Sub Txt_Add1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add1.KeyPress
        ' Enter moves focus along the chain Add1 to Add7, then to the postcode, and then to Save.
        ' Setting Handled stops the key from being processed further by the text box.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            e.Handled = True
            Txt_Add2.Focus()
        End If
    End Sub

    Private Sub Txt_Add2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add2.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            e.Handled = True
            Txt_Add3.Focus()
        End If
    End Sub

    Private Sub Txt_Add3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add3.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            e.Handled = True
            Txt_Add4.Focus()
        End If
    End Sub

    Private Sub Txt_Add4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add4.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            e.Handled = True
            Txt_Add5.Focus()
        End If
    End Sub

    Private Sub Txt_Add5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add5.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            e.Handled = True
            Txt_Add6.Focus()
        End If
    End Sub

    Private Sub Txt_Add6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add6.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            e.Handled = True
            Txt_Add7.Focus()
        End If
    End Sub

    Private Sub Txt_Add7_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add7.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            e.Handled = True
            Txt_Post_ID.Focus()
        End If
    End Sub

    Private Sub Txt_Post_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Post_ID.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            e.Handled = True
            Btn_Save.Focus()
        End If
    End Sub
#End Region
#Region "ContextMenuStrip"


    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        If ListView1.SelectedItems.Count > 0 Then
            Dim i As Integer
            i = ListView1.FocusedItem.Index
            Dim ID As String
            ID = ListView1.Items(i).SubItems(1).Text

            ' A row whose ID is "0" is refused outright, before any database check.
            If ID = "0" Then
                msg_confirm("ข้อมูลนี้ ไม่สามารถดำเนินการได้ !", "แจ้งเตือน")
                Return
            End If

            ' A row referenced by a guarantee contract, or by a sale contract in the next check,
            ' cannot be deleted. Both tables are checked before the user is asked to confirm.
            Sql = "select count (*) from TB_Guarantee where Gur_AddID='" & ID.Replace("'", "''") & "'"
            If cmd_excuteScalar() > 0 Then
                msg_confirm("ข้อมูลนี้ถูกนำเอาไปใช้ ทำสัญญาค้ำประกันแล้ว ไม่สามารถดำเนินการได้ !", "แจ้งเตือน")
                Return
            End If
            Sql = "select count (*) from TB_Guarantee_Ful where GF_AddID='" & ID.Replace("'", "''") & "'"
            If cmd_excuteScalar() > 0 Then
                msg_confirm("ข้อมูลนี้ถูกนำเอาไปใช้ ทำสัญญาชื้อขายแล้ว ไม่สามารถดำเนินการได้ !", "แจ้งเตือน")
                Return
            End If
            If confirm("คุณต้องการลบข้อมูล หมายเลข ID   " & ID & " " & vbNewLine & vbNewLine & "  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                Return
            End If

            ' The user-supplied ID is embedded with single quotes doubled, the same escaping used
            ' by the other literal queries in this form.
            Sql = "delete from TB_AddPurchase where AD_ID = '" & ID.Replace("'", "''") & "'"

            If cmd_excuteNonquery() = 0 Then
                msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
                Return
            End If

            PlaySoundEffect_Delete()
            msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
            ' The list is reloaded after deleting so that the running numbers and striping are
            ' recomputed.
            Get_Data()

        End If
    End Sub

    ''' <summary>
    ''' The delete permission is re-read each time the menu opens, so a change to the account row
    ''' takes effect without reopening the form.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        If ListView1.SelectedItems.Count > 0 Then
            'เช็ค หรือ ยกเลิก  ของ ContextMenuStrip1
            Sql = "select * from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"

            Dim dsUseraccount As DataTable = cmd_excuteTeDataTable()

            If dsUseraccount.Rows(0)("Chk_12") = "1" Then
                Btn_Delete.Enabled = True

            Else
                Btn_Delete.Enabled = False
            End If
        Else
            ' With no row selected, delete stays unavailable whatever the account allows.
            Btn_Delete.Enabled = False
        End If
    End Sub

#End Region

End Class
