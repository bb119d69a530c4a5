' Lets the user pick an account group and then an item detail, and writes the choice into
' frm_Save_Money. Search_Data fills DataGridView1 with groups and their pictures from
' tb_Gruoup_Type. Clicking a group stores its name in GroupName and Group_Detail, and
' Search_Datagridview2 then fills DataGridView2 with distinct details from tb_Book_ACC for that
' group, filtered by the entry type shown on frm_Save_Money. Choosing a row copies the group,
' detail, unit and price into frm_Save_Money's text boxes and closes this form. GroupName links
' the two grids, so a DataGridView2 selection relies on an earlier group click.
Imports System.ComponentModel
Imports System.IO
Imports DevExpress.XtraEditors.Repository
Public Class frm_Select_Group
    ''' <summary>
    ''' Set only by DataGridView1_CellClick. It is read by the detail query and copied into
    ''' frm_Save_Money.Txt_Group when a detail row is chosen.
    ''' </summary>
    Dim GroupName As String
    Private Sub frm_Select_Group_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub


    Private Sub Btn_Ad_Click(sender As Object, e As EventArgs) Handles Btn_Ad.Click
        ' Opens frm_Group_Type modally; the group grid is not reloaded here after it closes.
        frm_Group_Type.ShowDialog()
    End Sub

    Private Sub Btn_search_Click(sender As Object, e As EventArgs) Handles Btn_search.Click
        Search_Data()
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Enter runs the search at once, and setting Handled keeps the key from reaching the text
        ' box.
        If e.KeyChar = Chr(Keys.Enter) Then
            e.Handled = True
            Cursor.Current = Cursors.WaitCursor
            Search_Data()
        End If
    End Sub

    Private Sub Txt_Search_KeyUp(sender As Object, e As KeyEventArgs) Handles Txt_Search.KeyUp
        ' เรียกใช้ระบบ StartDelayedAction() จาก M_gn
        M_gn.StartDelayedAction("frm_select_GroupType_txt_search", 1500, Sub()
                                                                             Search_Data()
                                                                         End Sub)
    End Sub

    Friend Sub Search_Data()
        Try
            Dim Txt_Sea1 As String = M_gn.CleanTextinput(Txt_Search.Text)
            ' The cleaned text is placed inside a LIKE '%...%' pattern, so empty text matches
            ' every group; rows come back sorted by GroupType.
            M_cd.Sql = "select * from tb_Gruoup_Type Where GroupType Like '%" & Txt_Sea1 & "%'  Order By GroupType ASC"
            Dim dtb As DataTable = M_cd.cmd_excuteTeDataTable()

            With Me.DataGridView1
                ' Three text columns come before the button column added below: 0 holds the row
                ' number, 1 the picture, 2 the GroupType and 3 the button. The click handlers read
                ' the group name from index 2.
                .ColumnCount = 3
                .Font = New Font("Tahoma", 11)
                .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .AllowUserToResizeColumns = True
                .AllowUserToResizeRows = False
                .AllowUserToAddRows = False

                ' สร้าง DataGridViewButtonColumn
                Dim linkColumn As DataGridViewButtonColumn = New DataGridViewButtonColumn()
                linkColumn.HeaderText = "เลือกรายการ"
                linkColumn.Text = "เลือก"
                ' With UseColumnTextForButtonValue every button shows Text instead of a cell
                ' value. The click handlers detect a selection by comparing against this
                ' HeaderText.
                linkColumn.UseColumnTextForButtonValue = True
                linkColumn.FlatStyle = FlatStyle.Flat
                linkColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                linkColumn.DefaultCellStyle.ForeColor = Color.Blue
                ' เพิ่มคอลัมน์ใหม่เข้าไปใน DataGridView
                .Columns.Add(linkColumn)
                linkColumn.Width = 100

                .Columns(2).ReadOnly = False
                ' ลบแถวทั้งหมดใน DataGridView
                .Rows.Clear()
                For i As Integer = 0 To dtb.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height() = 30
                    ' Numbering starts at 1, so the third DataTable row shows 3.
                    .Rows(i).Cells(0).Value = i + 1   'ลำดับที่

                    Try
                        ' โหลดรูปจาก ByteArray
                        Dim imageBytes() As Byte = DirectCast(dtb.Rows(i)("GroupPic"), Byte())

                        ' แปลง ByteArray เป็น Image
                        Using ms As New MemoryStream(imageBytes)
                            ' The cell is given ResizeImage's 50 by 40 result, while pic and the
                            ' stream are disposed when the Using blocks end.
                            Using pic As Image = Image.FromStream(ms)

                                ' ปรับปรุงขนาดรูปในคอลัมน์ "รูป" เพื่อให้สอดคล้องกับขนาดในกริด
                                Dim resizedPic As Image = ResizeImage(pic, 50, 40)

                                ' กำหนดค่ารูปภาพใน DataGridView
                                .Rows(i).Cells(1).Value = resizedPic
                            End Using
                        End Using
                    Catch ex As Exception
                        ' The fallback icon goes through the same 50 by 40 resize, so it matches
                        ' the real pictures.
                        Dim nopic As Image = My.Resources.icon_nopicture
                        Dim resizedPic As Image = ResizeImage(nopic, 50, 40)
                        .Rows(i).Cells(1).Value = resizedPic
                    End Try
                    .Rows(i).Cells(2).Value = dtb.Rows(i).Item("GroupType").ToString

                Next


            End With
        Catch ex As Exception
            ' Any failure in the query or grid setup is reported through M_cd.msg_confirm with the
            ' exception message.
            M_cd.msg_confirm("ผิดพลาด " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub


    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' A click on the column header row gives RowIndex -1, and leaving here avoids Rows(-1).
        If e.RowIndex < 0 Then Exit Sub
        ' The group is remembered before the column check, so a click on any cell selects it for
        ' the detail grid.
        GroupName = DataGridView1.Rows(e.RowIndex).Cells(2).Value
        Group_Detail.Text = DataGridView1.Rows(e.RowIndex).Cells(2).Value
        Try
            ' Only the button column writes to frm_Save_Money and closes the form. A row header
            ' click has ColumnIndex -1, so Columns(-1) throws and the empty Catch ignores it.
            If DataGridView1.Columns(e.ColumnIndex).HeaderText = "เลือกรายการ" Then
                With frm_Save_Money
                    .Txt_Group.Text = DataGridView1.Rows(e.RowIndex).Cells(2).Value
                End With
                Me.Close()
            End If
        Catch ex As Exception

        End Try

        ' Every click on a data row, whether on the button or not, ends by reloading DataGridView2
        ' for GroupName.
        Search_Datagridview2()
    End Sub

    Private Sub Txt_Search2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search2.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            e.Handled = True
            Search_Datagridview2()
        End If
    End Sub

    Private Sub Chk_Price_Shows_CheckStateChanged(sender As Object, e As EventArgs) Handles Chk_Price_Shows.CheckStateChanged
        ' The tick decides both the query's column list and whether the price column shows, so the
        ' grid is reloaded.
        Search_Datagridview2()
    End Sub

    Private Sub Btn_search2_Click(sender As Object, e As EventArgs) Handles Btn_search2.Click
        Search_Datagridview2()
    End Sub

    Private Sub Txt_Search2_KeyUp(sender As Object, e As KeyEventArgs) Handles Txt_Search2.KeyUp
        ' เรียกใช้ระบบ StartDelayedAction() จาก M_gn
        M_gn.StartDelayedAction("frm_select_group_detail_txt_search", 1500, Sub()
                                                                                 ' Passes its own key string, separate from the group
                                                                                 ' box, with the same 1500 value.
                                                                                 Search_Datagridview2()
                                                                             End Sub)
    End Sub

    Private Sub Search_Datagridview2()
        Cursor.Current = Cursors.WaitCursor

        Dim Txt_Sea2 As String = M_gn.CleanTextinput(Txt_Search2.Text)
        ' Doubling apostrophes keeps the group name inside the SQL quotes, so Kid's becomes
        ' Kid''s.
        Dim Group_Sea As String = Replace(GroupName, "'", "''")
        Try

            ' There are four query shapes. Price columns are selected only when Chk_Price_Shows is
            ' ticked, and Type_M is limited by the entry type text on frm_Save_Money. If that text
            ' matches neither value, M_cd.Sql keeps whatever it held before this call.
            If Chk_Price_Shows.Checked Then
                If frm_Save_Money.Txt_Type_M.Text = "บันทึกรายรับ" Then
                    ' DISTINCT applies to every listed column, so with prices on, one detail
                    ' recorded with two different amounts appears twice.
                    M_cd.Sql = "SELECT DISTINCT Detail, Unit, Type_M, Money_RCV, Money_Pay FROM tb_Book_ACC Where Detail Like '%" & Txt_Sea2 & "%' AND Group_Detail='" & Group_Sea & "' AND Type_M='รายรับ' ORDER BY Detail ASC"
                ElseIf frm_Save_Money.Txt_Type_M.Text = "บันทึกรายจ่าย" Then
                    M_cd.Sql = "SELECT DISTINCT Detail, Unit, Type_M, Money_RCV, Money_Pay FROM tb_Book_ACC Where Detail Like '%" & Txt_Sea2 & "%' AND Group_Detail='" & Group_Sea & "' AND Type_M='รายจ่าย' ORDER BY Detail ASC"
                End If
            Else
                If frm_Save_Money.Txt_Type_M.Text = "บันทึกรายรับ" Then
                    M_cd.Sql = "SELECT DISTINCT Detail, Unit, Type_M FROM tb_Book_ACC Where Detail Like '%" & Txt_Sea2 & "%' AND Group_Detail='" & Group_Sea & "' AND Type_M='รายรับ' ORDER BY Detail ASC"
                ElseIf frm_Save_Money.Txt_Type_M.Text = "บันทึกรายจ่าย" Then
                    M_cd.Sql = "SELECT DISTINCT Detail, Unit, Type_M FROM tb_Book_ACC Where Detail Like '%" & Txt_Sea2 & "%' AND Group_Detail='" & Group_Sea & "' AND Type_M='รายจ่าย' ORDER BY Detail ASC"
                End If
            End If


            Dim dtb As DataTable = M_cd.cmd_excuteTeDataTable()

            With Me.DataGridView2
                ' Column 0 holds the row number, 1 Detail, 2 Unit and 3 the price, and the button
                ' column is added after them. The selection handlers read cells 1 to 3.
                .ColumnCount = 4
                .Font = New Font("Tahoma", 11)
                .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft ' รายละเอียดบัญชี
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .AllowUserToResizeColumns = True
                .AllowUserToResizeRows = False
                .AllowUserToAddRows = False
                .Columns(1).ReadOnly = True
                .Columns(2).ReadOnly = True
                ' สร้าง DataGridViewButtonColumn
                Dim linkColumn As DataGridViewButtonColumn = New DataGridViewButtonColumn()
                linkColumn.HeaderText = "เลือกรายการ"
                linkColumn.Text = "เลือก"
                linkColumn.UseColumnTextForButtonValue = True
                linkColumn.FlatStyle = FlatStyle.Flat
                linkColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                linkColumn.DefaultCellStyle.ForeColor = Color.Blue
                ' เพิ่มคอลัมน์ใหม่เข้าไปใน DataGridView
                .Columns.Add(linkColumn)
                linkColumn.Width = 100

                ' ลบแถวทั้งหมดใน DataGridView
                .Rows.Clear()
                For i As Integer = 0 To dtb.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height() = 25
                    .Rows(i).Cells(0).Value = i + 1                  'ลำดับที่
                    .Rows(i).Cells(1).Value = dtb.Rows(i).Item("Detail").ToString   'รายละเอียด
                    .Rows(i).Cells(2).Value = dtb.Rows(i).Item("Unit").ToString   'หน่วย
                    If Chk_Price_Shows.Checked Then
                        ' Column 3 visibility is set inside the loop, so when no rows come back it
                        ' keeps its previous state.
                        .Columns(3).Visible = True
                        If dtb.Rows(i).Item("Type_M").ToString = "รายรับ" Then
                            ' Income rows show Money_RCV and all other rows Money_Pay, with
                            ' grouping and two decimals, so 1234.5 shows as 1,234.50. CDbl throws
                            ' on DBNull, which sends the rest of the refresh to the Catch.
                            .Rows(i).Cells(3).Value = CDbl(dtb.Rows(i).Item("Money_RCV")).ToString("#,##0.00")
                            .Rows(i).Cells(1).Style.ForeColor = Color.Green
                        Else
                            .Rows(i).Cells(3).Value = CDbl(dtb.Rows(i).Item("Money_Pay")).ToString("#,##0.00")
                            .Rows(i).Cells(1).Style.ForeColor = Color.Red
                        End If

                    Else
                        .Columns(3).Visible = False
                        If dtb.Rows(i).Item("Type_M").ToString = "รายรับ" Then
                            ' Without prices, colour alone still separates income rows (green)
                            ' from all others (red).
                            .Rows(i).Cells(1).Style.ForeColor = Color.Green
                        Else
                            .Rows(i).Cells(1).Style.ForeColor = Color.Red
                        End If

                    End If

                Next


            End With
        Catch ex As Exception
            M_cd.msg_confirm("ผิดพลาด " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        ' A double click selects the group directly, with no detail step and no DataGridView2
        ' reload.
        With frm_Save_Money
            .Txt_Group.Text = DataGridView1.Rows(e.RowIndex).Cells(2).Value
        End With
        Me.Close()
    End Sub

    Private Sub DataGridView2_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        Try
            ' There is no RowIndex check here. Clicking the button column's header makes Rows(-1)
            ' throw, and the empty Catch swallows it.
            If DataGridView2.Columns(e.ColumnIndex).HeaderText = "เลือกรายการ" Then
                ' With prices shown, the price cell is copied and
                ' frm_Save_Money.To_datagridview_OK runs before closing. Otherwise Txt_Price is
                ' set to 0.00 and To_datagridview_OK is not called.
                If Chk_Price_Shows.Checked Then
                    With frm_Save_Money
                        .Txt_Group.Text = GroupName
                        .Txt_Detail.Text = DataGridView2.Rows(e.RowIndex).Cells(1).Value
                        .Txt_Unit.Text = DataGridView2.Rows(e.RowIndex).Cells(2).Value
                        .Txt_Price.Text = DataGridView2.Rows(e.RowIndex).Cells(3).Value
                        .To_datagridview_OK()
                    End With
                    Me.Close()
                Else
                    With frm_Save_Money
                        .Txt_Group.Text = GroupName
                        .Txt_Detail.Text = DataGridView2.Rows(e.RowIndex).Cells(1).Value
                        .Txt_Unit.Text = DataGridView2.Rows(e.RowIndex).Cells(2).Value
                        .Txt_Price.Text = "0.00"
                    End With
                    Me.Close()
                End If

            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub DataGridView2_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        ' Double clicking any cell does the same as the select button, without checking the
        ' column.
        If Chk_Price_Shows.Checked Then
            With frm_Save_Money
                .Txt_Group.Text = GroupName
                .Txt_Detail.Text = DataGridView2.Rows(e.RowIndex).Cells(1).Value
                .Txt_Unit.Text = DataGridView2.Rows(e.RowIndex).Cells(2).Value
                .Txt_Price.Text = DataGridView2.Rows(e.RowIndex).Cells(3).Value
                .To_datagridview_OK()
            End With
            Me.Close()
        Else
            With frm_Save_Money
                .Txt_Group.Text = GroupName
                .Txt_Detail.Text = DataGridView2.Rows(e.RowIndex).Cells(1).Value
                .Txt_Unit.Text = DataGridView2.Rows(e.RowIndex).Cells(2).Value
                .Txt_Price.Text = "0.00"
            End With
            Me.Close()
        End If
    End Sub

    Private Sub frm_Select_Group_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Clearing DataGridView2 means the rows of the previous group do not reappear when this
        ' form is shown again.
        DataGridView2.Rows.Clear()
    End Sub
End Class
