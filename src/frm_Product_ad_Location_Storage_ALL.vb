''' <summary>
''' Lists products in a grid, optionally filtered by product group and by part of the product name,
''' and then adds storage slots to TB_Location_Store for each product the user checks. Load fills
''' the group list, and the search button or Enter in the search box rebuilds the grid. The
''' location, limit and count columns are prefilled from the text boxes on
''' frm_Product_ad_Location_Storage, and Save reads those cells back from each checked row. Each
''' query is assigned to the shared Sql variable just before the helper that runs it, so the order
''' of those two steps matters.
''' </summary>
Public Class frm_Product_ad_Location_Storage_ALL
    Private Sub frm_Product_ad_Location_Storage_ALL_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' The list is cleared first so the distinct group names are not added on top of earlier
        ' items.
        Txt_Prd_Group.Items.Clear()
        Sql = "select Distinct P_GrName from TB_Product Order by P_GrName ASC"
        cmd_excuteComboBoxAndListBox(Txt_Prd_Group)
        ' "ALL" is added after the sorted group names, so it sits last in the list. It is also
        ' selected as the default, and Get_Data_To_GridView1 treats it as "no group filter".
        Txt_Prd_Group.Items.Add("ALL")
        Txt_Prd_Group.Text = "ALL"
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Get_Data_To_GridView1()
    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Chr(13) is the Enter key. Marking it handled stops the key from reaching the text box
        ' before the search runs.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Call Get_Data_To_GridView1()
        End If
    End Sub
    Friend Sub Get_Data_To_GridView1()
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        With DataGridView1
            ' Column 0 is not named here, but btn_Save_Click reads its cell value as the row's
            ' check state. Columns 1 to 12 match the query fields and the copied location values
            ' filled in below.
            .ColumnCount = 13
            .Columns(1).Name = "ลำดับ"
            .Columns(2).Name = "กลุ่มสินค้า"
            .Columns(3).Name = "ชื่อสินค้า"
            .Columns(4).Name = "คลังเก็บ"
            .Columns(5).Name = "ห้องเก็บ"
            .Columns(6).Name = "โซนเก็บ"
            .Columns(7).Name = "ล็อกที่"
            .Columns(8).Name = "แถวที่"
            .Columns(9).Name = "ชั้นวาง"
            .Columns(10).Name = "ชื่อสินค้า(อย่างย่อ)"
            .Columns(11).Name = "จำนวนเก็บได้สูงสุด"
            .Columns(12).Name = "+เพิ่มจำนวนช่องเก็บ"
            .Columns(0).Visible = True
            .AllowUserToResizeColumns = False    '<== ปรับความกว้าง
            .AllowUserToResizeRows = False   '<== ปรับความสูง
            .AllowUserToAddRows = False   '<== ห้ามแอดเพิ่ม
            .AllowUserToDeleteRows = False  '<== ห้ามลบ
            .Font = New Font("Tahoma", 12, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter   ' จัด หัวไว้ :: ตรงกลาง
            .Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter '<==จัดให้อยู่ตรงกลาง
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter '<==จัดให้อยู่ตรงกลาง
            .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter '<==จัดให้อยู่ตรงกลาง
            .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter '<==จัดให้อยู่ตรงกลาง
            .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter '<==จัดให้อยู่ตรงกลาง
            .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter '<==จัดให้อยู่ตรงกลาง
            .Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter '<==จัดให้อยู่ตรงกลาง
            .Columns(9).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter '<==จัดให้อยู่ตรงกลาง
            .Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(11).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter '<==จัดให้อยู่ตรงกลาง
            .Columns(12).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter '<==จัดให้อยู่ตรงกลาง
            .Columns(0).Width = 50
            .Columns(1).Width = 50
            .Columns(2).Width = 100
            .Columns(3).Width = 100
            .Columns(4).Width = 100
            .Columns(5).Width = 100
            .Columns(6).Width = 100
            .Columns(7).Width = 100
            .Columns(8).Width = 100
            .Columns(9).Width = 100
            .Columns(10).Width = 160
            .Columns(11).Width = 160
            .Columns(12).Width = 160

            ' Only the row number and group are locked. Save reads cells 4 to 12, so user edits
            ' there change what is inserted, while edits to column 3 are never read back.
            .Columns(1).ReadOnly = True
            .Columns(2).ReadOnly = True
            .Columns(3).ReadOnly = False
            .Columns(4).ReadOnly = False
            .Columns(5).ReadOnly = False
            .Columns(6).ReadOnly = False
            .Columns(7).ReadOnly = False
            .Columns(8).ReadOnly = False
            .Columns(9).ReadOnly = False
            .Columns(10).ReadOnly = False
            .Columns(11).ReadOnly = False
            .Columns(12).ReadOnly = False

            ' With "ALL" there is no group condition and no row cap, while a specific group is
            ' limited to TOP(50). Single quotes are doubled before concatenation, so O'Neil
            ' becomes O''Neil inside the literal.
            If Me.Txt_Prd_Group.Text = "ALL" Then
                Sql = String.Format("SELECT ROW_NUMBER()OVER (ORDER BY P_Name) AS row_number,P_GrName, P_Name FROM TB_Product Where P_Name Like '%" & Replace(txt_Search.Text, "'", "''") & "%' ORDER BY P_Name ASC")
            Else
                Sql = String.Format("SELECT TOP(50) ROW_NUMBER()OVER (ORDER BY P_Name) AS row_number,P_GrName, P_Name FROM TB_Product Where P_GrName='" & Replace(Txt_Prd_Group.Text, "'", "''") & "' AND P_Name Like '%" & Replace(txt_Search.Text, "'", "''") & "%' ORDER BY P_Name ASC")
            End If
            ' Result columns arrive in select order: item 0 is row_number, item 1 is P_GrName and
            ' item 2 is P_Name. The loop below depends on those positions.
            Dim Dt_Data As DataTable = cmd_excuteTeDataTable()
            ' Clearing the rows makes each search replace the grid instead of appending to it.
            .Rows.Clear()
            For Row As Integer = 0 To Dt_Data.Rows.Count - 1
                ' The grid was just cleared and user-added rows are disabled, so the row added
                ' here always has index Row.
                .Rows.Add()
                .Rows(Row).Height = 30
                .Rows(Row).Cells(1).Value = Dt_Data.Rows(Row).Item(0).ToString
                .Rows(Row).Cells(2).Value = Dt_Data.Rows(Row).Item(1).ToString
                .Rows(Row).Cells(3).Value = Dt_Data.Rows(Row).Item(2).ToString
                ' Every row gets the same location values, read from the text boxes of the
                ' frm_Product_ad_Location_Storage default instance at the moment of the search.
                .Rows(Row).Cells(4).Value = frm_Product_ad_Location_Storage.Txt_PST1.Text
                .Rows(Row).Cells(5).Value = frm_Product_ad_Location_Storage.Txt_PST2.Text
                .Rows(Row).Cells(6).Value = frm_Product_ad_Location_Storage.Txt_PST3.Text
                .Rows(Row).Cells(7).Value = frm_Product_ad_Location_Storage.Txt_PST4.Text
                .Rows(Row).Cells(8).Value = frm_Product_ad_Location_Storage.Txt_PST5.Text
                .Rows(Row).Cells(9).Value = frm_Product_ad_Location_Storage.Txt_PST6.Text
                ' The short-name column starts as the full product name. The user may shorten it
                ' before saving, and Save wraps it in parentheses.
                .Rows(Row).Cells(10).Value = Dt_Data.Rows(Row).Item(2).ToString
                .Rows(Row).Cells(11).Value = frm_Product_ad_Location_Storage.Txt_Qty_Limit.Text
                .Rows(Row).Cells(12).Value = frm_Product_ad_Location_Storage.Txt_Count.Text
            Next
        End With
        ' Colouring runs after all rows exist, so the two user-edited columns, short name and add
        ' count, stand out in blue.
        For I As Integer = 0 To DataGridView1.Rows.Count - 1
            DataGridView1.Rows(I).Cells(10).Style.ForeColor = Color.Blue
            DataGridView1.Rows(I).Cells(12).Style.ForeColor = Color.Blue
        Next
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        ' Save first counts the checked rows, so it can refuse to run before any confirmation or
        ' database work when none are ticked.
        Dim CH_Flag As Integer = 0
        For Each r As DataGridViewRow In DataGridView1.Rows
            ' The comparison is late-bound, so a check cell that was never touched compares as not
            ' checked.
            If r.Cells(0).Value = True Then
                CH_Flag += 1
            End If
        Next
        If CH_Flag = 0 Then
            msg_confirm("กรุณา CheckBox เลือกรายการ !", "แจ้งเตือน")
        Else
            ' Answering No leaves without writing anything.
            If confirm("คุณต้องการสร้าง ช่องเก็บให้กับสินค้า " & vbCrLf & "โดยระบบจะทำการสร้างจำนวนช่องเก็บตามที่ได้ระบุใว้" & vbCrLf & " คุณต้องการดำเนินการใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If

            Cursor.Current = Cursors.WaitCursor
            For rw As Integer = 0 To DataGridView1.Rows.Count - 1
                If DataGridView1.Rows(rw).Cells(0).Value = True Then

                    Dim PST1 As String = DataGridView1.Rows(rw).Cells(4).Value
                    Dim PST2 As String = DataGridView1.Rows(rw).Cells(5).Value
                    Dim PST3 As String = DataGridView1.Rows(rw).Cells(6).Value
                    Dim PST4 As String = DataGridView1.Rows(rw).Cells(7).Value
                    Dim PST5 As String = DataGridView1.Rows(rw).Cells(8).Value
                    Dim PST6 As String = DataGridView1.Rows(rw).Cells(9).Value
                    ' For example, a short name of Soap is stored as "(Soap)".
                    Dim PrdN As String = "(" & DataGridView1.Rows(rw).Cells(10).Value & ")"
                    ' Both numeric cells are converted implicitly. Text that is not a number
                    ' raises a conversion error partway through the loop.
                    Dim PSTLimit As Integer = DataGridView1.Rows(rw).Cells(11).Value
                    Dim Add_Count As Integer = CInt(DataGridView1.Rows(rw).Cells(12).Value)


                    ' This counts the slots that already exist for the same six location parts.
                    ' The count decides whether slot numbering starts at 1 or continues after the
                    ' existing slots.
                    Sql = "select count (*) from TB_Location_Store Where PST1='" & Replace(PST1, "'", "''") & "' AND PST2='" & Replace(PST2, "'", "''") & "' AND PST3='" & Replace(PST3, "'", "''") & "' AND PST4='" & Replace(PST4, "'", "''") & "' AND PST5='" & Replace(PST5, "'", "''") & "' AND PST6='" & Replace(PST6, "'", "''") & "'"
                    If cmd_excuteScalar() = 0 Then
                        ' connect() is called before the insert loop. That loop runs its commands
                        ' directly on Cn or Cn2 rather than through the helpers.
                        connect()
                        ' PST7 joins PST3 to PST6 with the slot number j. For example, A, 1, 2, 3
                        ' with Add_Count 2 gives A1231 and A1232, and PST1 and PST2 are not part
                        ' of it.
                        For j As Integer = 1 To Add_Count
                            Sql = "insert into TB_Location_Store (PST1,PST2,PST3,PST4,PST5,PST6,PST7,PSTLimit,PrdN) values(@PST1,@PST2,@PST3,@PST4,@PST5,@PST6,@PST7,@PSTLimit,@PrdN)"
                            ' An empty connection setting selects Cn, and any other value selects
                            ' Cn2. The same rule is repeated in the second insert loop.
                            If My.Settings.Swicht_ConnectionString_Control = "" Then
                                cmd = New SqlClient.SqlCommand(Sql, Cn)
                            Else
                                cmd = New SqlClient.SqlCommand(Sql, Cn2)
                            End If

                            cmd.Parameters.Clear()
                            cmd.Parameters.AddWithValue("PST1", PST1)
                            cmd.Parameters.AddWithValue("PST2", PST2)
                            cmd.Parameters.AddWithValue("PST3", PST3)
                            cmd.Parameters.AddWithValue("PST4", PST4)
                            cmd.Parameters.AddWithValue("PST5", PST5)
                            cmd.Parameters.AddWithValue("PST6", PST6)
                            cmd.Parameters.AddWithValue("PST7", PST3 & PST4 & PST5 & PST6 & j)
                            cmd.Parameters.AddWithValue("PSTLimit", PSTLimit)
                            If PrdN = "" Then
                                cmd.Parameters.AddWithValue("PrdN", "")
                            Else
                                cmd.Parameters.AddWithValue("PrdN", PrdN)
                            End If
                            ' The affected-row count is not acted on, so an insert that writes
                            ' nothing is passed over silently.
                            If cmd.ExecuteNonQuery() = 0 Then
                            End If
                        Next

                    Else
                        'CountShelf
                        Sql = "select count (*) from TB_Location_Store Where PST1='" & Replace(PST1, "'", "''") & "' AND PST2='" & Replace(PST2, "'", "''") & "' AND PST3='" & Replace(PST3, "'", "''") & "' AND PST4='" & Replace(PST4, "'", "''") & "' AND PST5='" & Replace(PST5, "'", "''") & "' AND PST6='" & Replace(PST6, "'", "''") & "'"
                        ' This re-runs the same count to get how many slots already exist at this
                        ' location.
                        Dim CountShelf As Integer = cmd_excuteScalar()
                        Dim ForLoop As Integer = Add_Count + CountShelf

                        connect()
                        ' Numbering continues after the existing slots. With 3 slots present and
                        ' Add_Count 2, j runs 4 to 5, giving suffixes 4 and 5. With Add_Count 0
                        ' the loop does not run.
                        For j As Integer = CountShelf + 1 To ForLoop

                            Sql = "insert into TB_Location_Store (PST1,PST2,PST3,PST4,PST5,PST6,PST7,PSTLimit,PrdN) values(@PST1,@PST2,@PST3,@PST4,@PST5,@PST6,@PST7,@PSTLimit,@PrdN)"
                            If My.Settings.Swicht_ConnectionString_Control = "" Then
                                cmd = New SqlClient.SqlCommand(Sql, Cn)
                            Else
                                cmd = New SqlClient.SqlCommand(Sql, Cn2)
                            End If

                            cmd.Parameters.Clear()
                            cmd.Parameters.AddWithValue("PST1", PST1)
                            cmd.Parameters.AddWithValue("PST2", PST2)
                            cmd.Parameters.AddWithValue("PST3", PST3)
                            cmd.Parameters.AddWithValue("PST4", PST4)
                            cmd.Parameters.AddWithValue("PST5", PST5)
                            cmd.Parameters.AddWithValue("PST6", PST6)
                            cmd.Parameters.AddWithValue("PST7", PST3 & PST4 & PST5 & PST6 & j)
                            cmd.Parameters.AddWithValue("PSTLimit", PSTLimit)
                            If PrdN = "" Then
                                cmd.Parameters.AddWithValue("PrdN", "")
                            Else
                                cmd.Parameters.AddWithValue("PrdN", PrdN)
                            End If
                            If cmd.ExecuteNonQuery() = 0 Then
                            End If
                        Next
                    End If

                End If
            Next
            ' Each insert runs on its own with no transaction around them, so rows written before
            ' an error stay written. This message only appears once every checked row has been
            ' processed.
            msg_ok("สำเร็จ", "สำเร็จ")
        End If

    End Sub
End Class
