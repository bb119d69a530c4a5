''' <summary>
''' Manages storage-slot rows in TB_Location_Store, where each row is located by six fields PST1 to
''' PST6 and named by PST7. The six location inputs drive Search_Data, which lists every row
''' matching all six values, and a new selection in any of them reruns that search. Clicking a list
''' row loads it into the inputs and into Txt_PST_ID, which the context menu needs before it enables
''' Edit. The create buttons insert a batch of numbered slots at the entered location, and Delete
''' walks every listed row. Queries go through the shared M_cd object, and closing the form
''' refreshes the lists of frm_Storage_Panal when that form is showing.
''' </summary>
Public Class frm_Product_ad_Location_Storage
    Private Sub frm_Product_ad_Location_Storage_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        ' The list is searched with whatever the six inputs hold at load time, before their
        ' drop-down lists are filled.
        Search_Data()
        Get_Combobox()

    End Sub
    ''' <summary>
    ''' Refills the drop-down lists of PST1, PST2, PST4, PST5, PST6 and the slot name with the
    ''' distinct stored values in ascending order. M_cd.Sql is set right before each fill call
    ''' because the call is given only the target control, so each query and its call must stay
    ''' together and in that order.
    ''' </summary>
    Private Sub Get_Combobox()
        Cursor.Current = Cursors.WaitCursor
        Txt_PST1.Items.Clear()
        'TB_Location_Store
        M_cd.Sql = "select Distinct PST1 from TB_Location_Store Order by PST1 ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_PST1)

        Txt_PST2.Items.Clear()
        'TB_Location_Store
        M_cd.Sql = "select Distinct PST2 from TB_Location_Store Order by PST2 ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_PST2)


        Txt_PST4.Items.Clear()
        'TB_Location_Store
        M_cd.Sql = "select Distinct PST4 from TB_Location_Store Order by PST4 ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_PST4)

        ''----------------------------------
        Txt_PST5.Items.Clear()
        'TB_Location_Store
        M_cd.Sql = "select Distinct PST5 from TB_Location_Store Order by PST5 ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_PST5)
        ''--------------------------------
        Txt_PST6.Items.Clear()
        'TB_Location_Store
        M_cd.Sql = "select Distinct PST6 from TB_Location_Store Order by PST6 ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_PST6)

        Txt_Store_Name.Items.Clear()
        'TB_Location_Store
        M_cd.Sql = "select Distinct PST7 from TB_Location_Store Order by PST7 ASC"
        ' The slot-name list is cleared before being filled.
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Store_Name)
    End Sub

    ''' <summary>
    ''' Clears the ID, the six location inputs and the list, then reloads the drop-down lists. The
    ''' slot name, limit and count inputs keep their text. An empty Txt_PST_ID makes the context
    ''' menu disable Edit.
    ''' </summary>
    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        Txt_PST_ID.Text = ""
        Txt_PST1.Text = ""
        Txt_PST2.Text = ""
        Txt_PST3.Text = ""
        Txt_PST4.Text = ""
        Txt_PST5.Text = ""
        Txt_PST6.Text = ""
        ListView1.Items.Clear()
        Get_Combobox()
    End Sub


    ''' <summary>
    ''' A new selection in any of the six location inputs reruns Search_Data against all six current
    ''' values.
    ''' </summary>
    Private Sub Txt_PST1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_PST1.SelectedIndexChanged
        Search_Data()
    End Sub

    Private Sub Txt_PST2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_PST2.SelectedIndexChanged
        Search_Data()
    End Sub

    Private Sub Txt_PST3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_PST3.SelectedIndexChanged
        Search_Data()
    End Sub

    Private Sub Txt_PST4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_PST4.SelectedIndexChanged
        Search_Data()
    End Sub

    Private Sub Txt_PST5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_PST5.SelectedIndexChanged
        Search_Data()
    End Sub

    Private Sub Txt_PST6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_PST6.SelectedIndexChanged
        Search_Data()
    End Sub
    ''' <summary>
    ''' Opens the connection through M_cd.connect and builds the command on Cn when the
    ''' Swicht_ConnectionString_Control setting is empty, or on Cn2 otherwise. The command is
    ''' returned with no parameters and is also stored in M_cd.cmd, so the next call, or any code
    ''' that assigns M_cd.cmd, replaces the shared command while a reference already returned still
    ''' points at this one.
    ''' </summary>
    Private Function Location_Command(sql As String) As SqlClient.SqlCommand
        M_cd.connect()
        M_cd.Sql = sql
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        Return M_cd.cmd
    End Function

    Private Sub Add_Location_Parameters(cmd As SqlClient.SqlCommand)
        cmd.Parameters.AddWithValue("PST1", Txt_PST1.Text)
        cmd.Parameters.AddWithValue("PST2", Txt_PST2.Text)
        cmd.Parameters.AddWithValue("PST3", Txt_PST3.Text)
        cmd.Parameters.AddWithValue("PST4", Txt_PST4.Text)
        cmd.Parameters.AddWithValue("PST5", Txt_PST5.Text)
        cmd.Parameters.AddWithValue("PST6", Txt_PST6.Text)
    End Sub

    ''' <summary>
    ''' Returns how many rows sit at the six entered location values. The create handler uses it to
    ''' choose the numbering branch and to decide whether to report success.
    ''' </summary>
    Private Function Count_Location() As Integer
        Dim cmd As SqlClient.SqlCommand = Location_Command("select count (*) from TB_Location_Store Where PST1=@PST1 AND PST2=@PST2 AND PST3=@PST3 AND PST4=@PST4 AND PST5=@PST5 AND PST6=@PST6")
        Add_Location_Parameters(cmd)
        Return CInt(cmd.ExecuteScalar())
    End Function

    ''' <summary>
    ''' Checks whether a slot name built with sequence number Se already exists at the entered
    ''' location. The name is built the same way as in the insert loops: with PST3 A, PST4 1, PST5
    ''' 2, PST6 3 and Se 4 it is A1234, and with slot name Box it is Box4.
    ''' </summary>
    Private Function Slot_Name_Exists(Se As Integer) As Boolean
        Dim cmd As SqlClient.SqlCommand = Location_Command("select count (*) from TB_Location_Store Where PST1=@PST1 AND PST2=@PST2 AND PST3=@PST3 AND PST4=@PST4 AND PST5=@PST5 AND PST6=@PST6 AND PST7=@PST7")
        Add_Location_Parameters(cmd)
        If Txt_Store_Name.Text = "" Then
            cmd.Parameters.AddWithValue("PST7", Txt_PST3.Text & Txt_PST4.Text & Txt_PST5.Text & Txt_PST6.Text & Se)
        Else
            cmd.Parameters.AddWithValue("PST7", Txt_Store_Name.Text & Se)
        End If
        Return CInt(cmd.ExecuteScalar()) > 0
    End Function

    ''' <summary>
    ''' Runs the given select into a new DataTable and disposes the adapter after the fill.
    ''' </summary>
    Private Function Fill_Table(cmd As SqlClient.SqlCommand) As DataTable
        Dim dt As New DataTable
        Using da As New SqlClient.SqlDataAdapter(cmd)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    ''' <summary>
    ''' Being Friend, it can also be called from elsewhere in the assembly. Lists the rows whose six
    ''' location columns equal the current inputs, sorted by PST3 to PST6, and rebuilds the ListView
    ''' from scratch each time.
    ''' </summary>
    Friend Sub Search_Data()
        Cursor.Current = Cursors.WaitCursor
        Dim cmd As SqlClient.SqlCommand = Location_Command("Select * From TB_Location_Store Where PST1=@PST1 AND PST2=@PST2 AND PST3=@PST3 AND PST4=@PST4 AND PST5=@PST5 AND PST6=@PST6 ORDER BY PST3,PST4,PST5,PST6 ASC")
        Add_Location_Parameters(cmd)
        Dim dt As DataTable
        dt = Fill_Table(cmd)

        ListView1.Items.Clear()

        Dim r As Integer

        For r = 0 To dt.Rows.Count - 1
            ' The item has eleven columns in this order: running number, P_LT_ID, PST1 to PST7,
            ' limit, PrdN. Btn_Delete_Click and ListView1_Click read the ID from column 1, and the
            ' delete handler reads the name from column 8, so changing this order breaks them.
            Dim arr(11 - 1) As String

            ' The running number counts from 1 because the list was cleared above.
            arr(0) = CStr(ListView1.Items.Count + 1)
            arr(1) = dt.Rows(r)("P_LT_ID").ToString()
            arr(2) = dt.Rows(r)("PST1").ToString()
            arr(3) = dt.Rows(r)("PST2").ToString()
            arr(4) = dt.Rows(r)("PST3").ToString()
            arr(5) = dt.Rows(r)("PST4").ToString()
            arr(6) = dt.Rows(r)("PST5").ToString()
            arr(7) = dt.Rows(r)("PST6").ToString()
            arr(8) = dt.Rows(r)("PST7").ToString()
            ' The limit is shown with thousands separators and no decimals, so 1500 shows as 1,500
            ' and 12.6 shows as 13.
            arr(9) = CDbl(dt.Rows(r)("PSTLimit")).ToString("#,##0")
            arr(10) = dt.Rows(r)("PrdN").ToString()

            Dim lvtm As New ListViewItem(arr)
            ListView1.Items.Add(lvtm)
        Next

        ' Paints rows in pairs, white then light yellow. The loop stops at Count - 2 so that rd +
        ' 1 stays in range. With five rows, rd takes 0 and 2, and the fifth row keeps its default
        ' color.
        For rd As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items.Item(rd).BackColor = Color.White
            ListView1.Items.Item(rd + 1).BackColor = Color.LightYellow
        Next
    End Sub

    ''' <summary>
    ''' Creates Txt_Count new slots at the entered location without choosing a product. Each input
    ''' is checked in turn; the first failure shows a message, focuses that input and stops the
    ''' handler.
    ''' </summary>
    Private Sub Btn_Create_Store_ad1_Click(sender As Object, e As EventArgs) Handles Btn_Create_Store_ad1.Click 'เพิ่มช่อง ไม่เลือกสินค้า
        If Txt_PST1.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล !", "แจ้งเตือน")
            Txt_PST1.Focus()
            Exit Sub
        End If
        If Txt_PST2.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล !", "แจ้งเตือน")
            Txt_PST2.Focus()
            Exit Sub
        End If
        If IsNumeric(Txt_Qty_Limit.Text) = False Then
            M_cd.msg_confirm("กรุณาใส่ข้อมูล เก็บได้สูงสุด ตัวเลข !", "แจ้งเตือน")
            Txt_Qty_Limit.Focus()
            Exit Sub
        End If

        If Txt_PST3.Text = "" Then
            M_cd.msg_confirm("กรุณา เลือกข้อมูล !", "แจ้งเตือน")
            Txt_PST3.Focus()
            Exit Sub
        End If

        If IsNumeric(Txt_PST4.Text) = False Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ตัวเลข !", "แจ้งเตือน")
            Txt_PST4.Focus()
            Exit Sub
        End If


        If IsNumeric(Txt_PST5.Text) = False Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ตัวเลข !", "แจ้งเตือน")
            Txt_PST5.Focus()
            Exit Sub
        End If


        If IsNumeric(Txt_PST6.Text) = False Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ตัวเลข !", "แจ้งเตือน")
            Txt_PST6.Focus()
            Exit Sub
        End If

        If IsNumeric(Txt_Count.Text) = False Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ตัวเลข !", "แจ้งเตือน")
            Txt_Count.Focus()
            Exit Sub
        End If

        ' PST4 to PST6 must each be at most 9. These range checks run after all the IsNumeric
        ' checks, so CDbl is only given numeric text.
        If CDbl(Txt_PST4.Text) > 9 Then
            M_cd.msg_confirm("ตัวเลข ไม่ควรเกิน 9  !", "แจ้งเตือน")
            Txt_PST4.Focus()
            Exit Sub
        End If
        If CDbl(Txt_PST5.Text) > 9 Then
            M_cd.msg_confirm("ตัวเลข ไม่ควรเกิน 9  !", "แจ้งเตือน")
            Txt_PST5.Focus()
            Exit Sub
        End If
        If CDbl(Txt_PST6.Text) > 9 Then
            M_cd.msg_confirm("ตัวเลข ไม่ควรเกิน 9  !", "แจ้งเตือน")
            Txt_PST6.Focus()
            Exit Sub
        End If

        If M_cd.confirm("คุณต้องการสร้าง ช่องเก็บให้กับสินค้า " & vbCrLf & "โดยระบบจะทำการสร้างจำนวนช่องเก็บตามที่ได้ระบุใว้" & vbCrLf & " คุณต้องการดำเนินการใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        Else
            Cursor.Current = Cursors.WaitCursor

            ' When no rows exist at this location yet, names are numbered from 1.
            If Count_Location() = 0 Then
                M_cd.connect()

                Dim ToInsert_Count_Boxnumber As Double = CDbl(Txt_Count.Text)

                ' Se is a Double and is joined into the name as text. For PST3 A, PST4 1, PST5 2,
                ' PST6 3 and a count of 3, the names are A1231, A1232 and A1233. A count of 2.5
                ' inserts two rows, and zero or a negative count inserts none.
                For Se As Double = 1 To ToInsert_Count_Boxnumber
                    M_cd.Sql = "insert into TB_Location_Store (PST1,PST2,PST3,PST4,PST5,PST6,PST7,PSTLimit,PrdN) values(@PST1,@PST2,@PST3,@PST4,@PST5,@PST6,@PST7,@PSTLimit,@PrdN)"

                    ' Each insert builds a fresh command with the same connection choice as
                    ' Location_Command.
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                    Else
                        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                    End If
                    M_cd.cmd.Parameters.Clear()
                    M_cd.cmd.Parameters.AddWithValue("PST1", Txt_PST1.Text)
                    M_cd.cmd.Parameters.AddWithValue("PST2", Txt_PST2.Text)
                    M_cd.cmd.Parameters.AddWithValue("PST3", Txt_PST3.Text)
                    M_cd.cmd.Parameters.AddWithValue("PST4", Txt_PST4.Text)
                    M_cd.cmd.Parameters.AddWithValue("PST5", Txt_PST5.Text)
                    M_cd.cmd.Parameters.AddWithValue("PST6", Txt_PST6.Text)
                    ' Without a slot name, PST7 is the joined location codes plus Se and PrdN is
                    ' empty. With a name, PST7 is that name plus Se and PrdN is the name in
                    ' brackets, so Box gives Box1 and (Box).
                    If Txt_Store_Name.Text = "" Then
                        M_cd.cmd.Parameters.AddWithValue("PST7", Txt_PST3.Text & Txt_PST4.Text & Txt_PST5.Text & Txt_PST6.Text & Se)
                    Else
                        M_cd.cmd.Parameters.AddWithValue("PST7", Txt_Store_Name.Text & Se)
                    End If

                    M_cd.cmd.Parameters.AddWithValue("PSTLimit", CDbl(Txt_Qty_Limit.Text))
                    If Txt_Store_Name.Text = "" Then
                        M_cd.cmd.Parameters.AddWithValue("PrdN", "")
                    Else
                        M_cd.cmd.Parameters.AddWithValue("PrdN", "(" & Txt_Store_Name.Text & ")")
                    End If

                    If M_cd.cmd.ExecuteNonQuery = 0 Then

                    End If
                Next

            Else
                ' Numbering continues from the number of rows already at this exact location. For
                ' example, with PST3 A, PST4 1, PST5 2, PST6 3, two existing rows and a count of
                ' 3, the new names are A1233, A1234 and A1235. Any name that still exists at this
                ' location is skipped.
                Dim Old_number As Integer = Count_Location()
                ' Assigning the Double sum to an Integer rounds half to even. A count of 2.5 with
                ' two existing rows gives 4.5, which is stored as 4, so two rows are added.
                Dim ToInsert_Count_Boxnumber As Integer = CDbl(Txt_Count.Text) + Old_number

                ' Count_Location above already connected through Location_Command; the connection
                ' is requested again before the insert loop.
                M_cd.connect()

                Dim Se As Integer = Old_number
                ' The loop runs once for each slot to add. Se carries over between iterations, so
                ' each probe for a free name starts just after the last name inserted.
                For Added As Integer = 1 To ToInsert_Count_Boxnumber - Old_number
                    Se += 1
                    Do While Slot_Name_Exists(Se)
                        Se += 1
                    Loop
                    M_cd.Sql = "insert into TB_Location_Store (PST1,PST2,PST3,PST4,PST5,PST6,PST7,PSTLimit,PrdN) values(@PST1,@PST2,@PST3,@PST4,@PST5,@PST6,@PST7,@PSTLimit,@PrdN)"

                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                    Else
                        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                    End If
                    M_cd.cmd.Parameters.Clear()
                    M_cd.cmd.Parameters.AddWithValue("PST1", Txt_PST1.Text)
                    M_cd.cmd.Parameters.AddWithValue("PST2", Txt_PST2.Text)
                    M_cd.cmd.Parameters.AddWithValue("PST3", Txt_PST3.Text)
                    M_cd.cmd.Parameters.AddWithValue("PST4", Txt_PST4.Text)
                    M_cd.cmd.Parameters.AddWithValue("PST5", Txt_PST5.Text)
                    M_cd.cmd.Parameters.AddWithValue("PST6", Txt_PST6.Text)
                    If Txt_Store_Name.Text = "" Then
                        M_cd.cmd.Parameters.AddWithValue("PST7", Txt_PST3.Text & Txt_PST4.Text & Txt_PST5.Text & Txt_PST6.Text & Se)
                    Else
                        M_cd.cmd.Parameters.AddWithValue("PST7", Txt_Store_Name.Text & Se)
                    End If

                    M_cd.cmd.Parameters.AddWithValue("PSTLimit", CDbl(Txt_Qty_Limit.Text))
                    If Txt_Store_Name.Text = "" Then
                        M_cd.cmd.Parameters.AddWithValue("PrdN", "")
                    Else
                        M_cd.cmd.Parameters.AddWithValue("PrdN", "(" & Txt_Store_Name.Text & ")")
                    End If

                    If M_cd.cmd.ExecuteNonQuery = 0 Then

                    End If
                Next

            End If

            ' Success is judged by at least one row existing at the location after the inserts,
            ' not by how many rows were added.
            If Count_Location() > 0 Then
                Search_Data()
                M_cd.msg_ok("สำเร็จ", "สำเร็จ")
            Else
                M_cd.msg_confirm("ไม่สำเร็จ !", "แจ้งเตือน")
            End If


        End If

    End Sub

    ''' <summary>
    ''' Save opens the context menu directly below the button, and its Opening handler decides which
    ''' items are enabled.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        ContextMenuStrip1.Show(btn_Save, 0, btn_Save.Height)
    End Sub

    ''' <summary>
    ''' Updates the single row whose P_LT_ID is in Txt_PST_ID, which is filled by clicking a list
    ''' row. The checks match the create handler from PST2 onward.
    ''' </summary>
    Private Sub Btn_Edit_Store_Click(sender As Object, e As EventArgs) Handles Btn_Edit_Store.Click
        If Txt_PST2.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล !", "แจ้งเตือน")
            Txt_PST2.Focus()
            Exit Sub
        End If
        If IsNumeric(Txt_Qty_Limit.Text) = False Then
            M_cd.msg_confirm("กรุณาใส่ข้อมูล เก็บได้สูงสุด ตัวเลข !", "แจ้งเตือน")
            Txt_Qty_Limit.Focus()
            Exit Sub
        End If

        If Txt_PST3.Text = "" Then
            M_cd.msg_confirm("กรุณา เลือกข้อมูล !", "แจ้งเตือน")
            Txt_PST3.Focus()
            Exit Sub
        End If

        If IsNumeric(Txt_PST4.Text) = False Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ตัวเลข !", "แจ้งเตือน")
            Txt_PST4.Focus()
            Exit Sub
        End If


        If IsNumeric(Txt_PST5.Text) = False Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ตัวเลข !", "แจ้งเตือน")
            Txt_PST5.Focus()
            Exit Sub
        End If


        If IsNumeric(Txt_PST6.Text) = False Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ตัวเลข !", "แจ้งเตือน")
            Txt_PST6.Focus()
            Exit Sub
        End If

        If IsNumeric(Txt_Count.Text) = False Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ตัวเลข !", "แจ้งเตือน")
            Txt_Count.Focus()
            Exit Sub
        End If

        If CDbl(Txt_PST4.Text) > 9 Then
            M_cd.msg_confirm("ตัวเลข ไม่ควรเกิน 9  !", "แจ้งเตือน")
            Txt_PST4.Focus()
            Exit Sub
        End If
        If CDbl(Txt_PST5.Text) > 9 Then
            M_cd.msg_confirm("ตัวเลข ไม่ควรเกิน 9  !", "แจ้งเตือน")
            Txt_PST5.Focus()
            Exit Sub
        End If
        If CDbl(Txt_PST6.Text) > 9 Then
            M_cd.msg_confirm("ตัวเลข ไม่ควรเกิน 9  !", "แจ้งเตือน")
            Txt_PST6.Focus()
            Exit Sub
        End If

        If M_cd.confirm("คุณต้องการแก้ใขข้อมูลเป็น " & Txt_PST1.Text & " " & Txt_PST2.Text & " " & Txt_Store_Name.Text & "  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        Else

            M_cd.connect()

            ' PrdN is not in the SET list, so it keeps its stored value.
            M_cd.Sql = "UPDATE TB_Location_Store SET PST1=@PST1,PST2=@PST2,PST3=@PST3,PST4=@PST4,PST5=@PST5,PST6=@PST6,PST7=@PST7,PSTLimit=@PSTLimit Where P_LT_ID=@P_LT_ID"

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If
            M_cd.cmd.Parameters.Clear()
            M_cd.cmd.Parameters.AddWithValue("PST1", Txt_PST1.Text)
            M_cd.cmd.Parameters.AddWithValue("PST2", Txt_PST2.Text)
            M_cd.cmd.Parameters.AddWithValue("PST3", Txt_PST3.Text)
            M_cd.cmd.Parameters.AddWithValue("PST4", Txt_PST4.Text)
            M_cd.cmd.Parameters.AddWithValue("PST5", Txt_PST5.Text)
            M_cd.cmd.Parameters.AddWithValue("PST6", Txt_PST6.Text)
            ' Unlike the create handlers, no sequence number is appended: PST3 A, PST4 1, PST5 2,
            ' PST6 3 give A123, and a typed slot name is stored as it is.
            If Txt_Store_Name.Text = "" Then
                M_cd.cmd.Parameters.AddWithValue("PST7", Txt_PST3.Text & Txt_PST4.Text & Txt_PST5.Text & Txt_PST6.Text)
            Else
                M_cd.cmd.Parameters.AddWithValue("PST7", Txt_Store_Name.Text)
            End If
            M_cd.cmd.Parameters.AddWithValue("PSTLimit", CDbl(Txt_Qty_Limit.Text))
            M_cd.cmd.Parameters.AddWithValue("P_LT_ID", Txt_PST_ID.Text)

            ' Zero affected rows means no row matched the ID. Otherwise the list is reloaded
            ' before the success message.
            If M_cd.cmd.ExecuteNonQuery = 0 Then
                M_cd.msg_confirm("ดำเนินการ ผิดพลาด !", "แจ้งเตือน")
            Else
                Search_Data()
                M_cd.msg_ok("Update สำเร็จ", "สำเร็จ")
            End If

        End If
    End Sub

    ''' <summary>
    ''' Walks every row in the list, not only the selected ones. A row referenced from TB_In_Out_Sub
    ''' through P_Location is reported and kept; each other row is offered for deletion one at a
    ''' time. The ListView is not touched until the loop ends, so the indexes stay valid while rows
    ''' are deleted.
    ''' </summary>
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        For PStS As Integer = 0 To ListView1.Items.Count - 1
            Dim A_Num As String = ListView1.Items.Item(PStS).SubItems(1).Text
            Dim Pname As String = ListView1.Items.Item(PStS).SubItems(8).Text

            ' The inner join counts movement rows that point at this slot; any count above zero
            ' marks the slot as in use.
            Dim usedCmd As SqlClient.SqlCommand = Location_Command("Select COUNT(TBLS.P_LT_ID) from TB_Location_Store TBLS inner join TB_In_Out_Sub TBIO ON TBLS.P_LT_ID=TBIO.P_Location Where TBLS.P_LT_ID=@P_LT_ID")
            usedCmd.Parameters.AddWithValue("P_LT_ID", A_Num)
            If CInt(usedCmd.ExecuteScalar()) > 0 Then
                M_cd.msg_confirm("รายการรหัส ( " & A_Num & " )  ชื่อช่องเก็บ ( " & Pname & " ) ได้ถูกนำเอาไปใช้งานเก็บสินค้าแล้ว !" & vbCrLf & vbCrLf & "รายการนี้ คุณไม่สารถดำเนินการลบได้ ", "แจ้งเตือน")
            Else
                If M_cd.confirm("คุณต้องการลบข้อมูล ( " & A_Num & " )  ชื่อช่องเก็บ ( " & Pname & " )  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                    ' Answering No ends the whole pass, so later rows are not offered; the list
                    ' is then refreshed.
                    Exit For
                Else
                    ' An exception from the delete is caught and reported, and the loop continues.
                    Try
                        Dim deleteCmd As SqlClient.SqlCommand = Location_Command("delete from TB_Location_Store Where P_LT_ID=@P_LT_ID")
                        deleteCmd.Parameters.AddWithValue("P_LT_ID", A_Num)
                        If deleteCmd.ExecuteNonQuery = 0 Then
                            M_cd.msg_confirm("ดำเนินการ ลบ ผิดพลาด !", "แจ้งเตือน")
                        End If
                    Catch ex As Exception
                        M_cd.msg_confirm("ดำเนินการ ลบ ผิดพลาด !", "แจ้งเตือน")
                    End Try

                End If
            End If
        Next
        Search_Data()
    End Sub

    ''' <summary>
    ''' Edit is enabled only when a row ID is loaded, and Delete only when the list holds at least
    ''' one row.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        If Txt_PST_ID.Text = "" Then
            Btn_Edit_Store.Enabled = False
        Else
            Btn_Edit_Store.Enabled = True
        End If

        If ListView1.Items.Count = 0 Then
            Btn_Delete.Enabled = False
        Else
            Btn_Delete.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Uses the focused item, not the selection, once any item is selected. Looks the row up by the
    ''' P_LT_ID in column 1 and copies the first returned row into every input, including
    ''' Txt_PST_ID, which enables Edit.
    ''' </summary>
    Private Sub ListView1_Click(sender As Object, e As EventArgs) Handles ListView1.Click
        If ListView1.SelectedItems.Count > 0 Then
            Dim index As Integer
            index = ListView1.FocusedItem.Index
            Dim A_Num = ListView1.Items.Item(index).SubItems(1).Text

            Dim cmd As SqlClient.SqlCommand = Location_Command("SELECT * From TB_Location_Store Where P_LT_ID=@P_LT_ID")
            cmd.Parameters.AddWithValue("P_LT_ID", A_Num)
            Dim dt As DataTable
            dt = Fill_Table(cmd)

            Txt_PST_ID.Text = dt.Rows(0)("P_LT_ID").ToString 'รหัสช่องเก็บ

            Txt_PST1.Text = dt.Rows(0)("PST1").ToString 'คลังสินค้า
            Txt_PST2.Text = dt.Rows(0)("PST2").ToString 'ห้องเก็บ
            Txt_PST3.Text = dt.Rows(0)("PST3").ToString 'โซนเก็บ
            Txt_PST4.Text = dt.Rows(0)("PST4").ToString 'ล็อกที่
            Txt_PST5.Text = dt.Rows(0)("PST5").ToString 'แถวที่
            Txt_PST6.Text = dt.Rows(0)("PST6").ToString 'ชั้นที่วางของ
            Txt_Store_Name.Text = dt.Rows(0)("PST7").ToString 'ชื่อช่อง
            Txt_Qty_Limit.Text = dt.Rows(0)("PSTLimit").ToString 'เก็บได้สูงสุด
        End If
    End Sub

    ''' <summary>
    ''' When frm_Storage_Panal is visible, refills its location lists from the current table so that
    ''' slots added, edited or deleted here show up there, then reruns its own search. Its PST4 to
    ''' PST6 lists also get the entry ทั้งหมด appended after the stored values, and that entry is
    ''' selected.
    ''' </summary>
    Private Sub frm_Product_ad_Location_Storage_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If frm_Storage_Panal.Visible = True Then
            Cursor.Current = Cursors.WaitCursor
            Dim Frm = frm_Storage_Panal

            Frm.Txt_PST1.Items.Clear()
            M_cd.Sql = "select Distinct PST1 from TB_Location_Store Order by PST1 ASC"
            M_cd.cmd_excuteComboBoxAndListBox(Frm.Txt_PST1)

            Frm.Txt_PST2.Items.Clear()
            M_cd.Sql = "select Distinct PST2 from TB_Location_Store Order by PST2 ASC"
            M_cd.cmd_excuteComboBoxAndListBox(Frm.Txt_PST2)


            Frm.Txt_PST4.Items.Clear()
            M_cd.Sql = "select Distinct PST4 from TB_Location_Store Order by PST4 ASC"
            M_cd.cmd_excuteComboBoxAndListBox(Frm.Txt_PST4)
            Frm.Txt_PST4.Items.Add("ทั้งหมด")
            Frm.Txt_PST4.Text = "ทั้งหมด"


            Frm.Txt_PST5.Items.Clear()
            M_cd.Sql = "select Distinct PST5 from TB_Location_Store Order by PST5 ASC"
            M_cd.cmd_excuteComboBoxAndListBox(Frm.Txt_PST5)
            Frm.Txt_PST5.Items.Add("ทั้งหมด")
            Frm.Txt_PST5.Text = "ทั้งหมด"

            Frm.Txt_PST6.Items.Clear()
            M_cd.Sql = "select Distinct PST6 from TB_Location_Store Order by PST6 ASC"
            M_cd.cmd_excuteComboBoxAndListBox(Frm.Txt_PST6)
            Frm.Txt_PST6.Items.Add("ทั้งหมด")
            Frm.Txt_PST6.Text = "ทั้งหมด"

            Frm.Search_Data_Store()

            ' This clears only the local reference; the other form stays open.
            Frm = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Runs the same input checks as the single create handler, then opens
    ''' frm_Product_ad_Location_Storage_ALL as a modal dialog, which blocks until it closes. This
    ''' handler writes nothing to the table itself.
    ''' </summary>
    Private Sub Btn_Create_Store_ad_ALL_Click(sender As Object, e As EventArgs) Handles Btn_Create_Store_ad_ALL.Click 'เพิ่มช่องเก็บตามรายการสินค้าในระบบ
        If Txt_PST1.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล !", "แจ้งเตือน")
            Txt_PST1.Focus()
            Exit Sub
        End If
        If Txt_PST2.Text = "" Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล !", "แจ้งเตือน")
            Txt_PST2.Focus()
            Exit Sub
        End If
        If IsNumeric(Txt_Qty_Limit.Text) = False Then
            M_cd.msg_confirm("กรุณาใส่ข้อมูล เก็บได้สูงสุด ตัวเลข !", "แจ้งเตือน")
            Txt_Qty_Limit.Focus()
            Exit Sub
        End If

        If Txt_PST3.Text = "" Then
            M_cd.msg_confirm("กรุณา เลือกข้อมูล !", "แจ้งเตือน")
            Txt_PST3.Focus()
            Exit Sub
        End If

        If IsNumeric(Txt_PST4.Text) = False Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ตัวเลข !", "แจ้งเตือน")
            Txt_PST4.Focus()
            Exit Sub
        End If


        If IsNumeric(Txt_PST5.Text) = False Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ตัวเลข !", "แจ้งเตือน")
            Txt_PST5.Focus()
            Exit Sub
        End If


        If IsNumeric(Txt_PST6.Text) = False Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ตัวเลข !", "แจ้งเตือน")
            Txt_PST6.Focus()
            Exit Sub
        End If

        If IsNumeric(Txt_Count.Text) = False Then
            M_cd.msg_confirm("กรุณา ใส่ข้อมูล ตัวเลข !", "แจ้งเตือน")
            Txt_Count.Focus()
            Exit Sub
        End If

        If CDbl(Txt_PST4.Text) > 9 Then
            M_cd.msg_confirm("ตัวเลข ไม่ควรเกิน 9  !", "แจ้งเตือน")
            Txt_PST4.Focus()
            Exit Sub
        End If
        If CDbl(Txt_PST5.Text) > 9 Then
            M_cd.msg_confirm("ตัวเลข ไม่ควรเกิน 9  !", "แจ้งเตือน")
            Txt_PST5.Focus()
            Exit Sub
        End If
        If CDbl(Txt_PST6.Text) > 9 Then
            M_cd.msg_confirm("ตัวเลข ไม่ควรเกิน 9  !", "แจ้งเตือน")
            Txt_PST6.Focus()
            Exit Sub
        End If


        With frm_Product_ad_Location_Storage_ALL
            .ShowDialog()
        End With

    End Sub
End Class
