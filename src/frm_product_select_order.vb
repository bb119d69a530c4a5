' Lists up to 50 products from tbl_product, filtered by search text and product group, and copies
' the one the user picks into a grid on another form. Load sets up the grid and the group list,
' Shown does the first fill, and the group combo, Enter key and search button refill it through
' Get_Data_To_GridView1. A click on the "เลือก" column or a double-click stores the row's id in
' product_id and calls processed_select. processed_select picks the target form from Lbl_Title's
' text, adds a row there unless the id is already listed, and closes this form.
Imports DevExpress.XtraEditors
Public Class frm_product_select_order

    ''' <summary>
    ''' Id of the clicked row, set by the two grid click handlers just before processed_select reads
    ''' it.
    ''' </summary>
    Private product_id As String

    Private Sub frm_product_select_order_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Resources.Home_icon
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill 'เต็มแบบไม่ responsive กับ datagrid
            ' Column 0 holds the product_id loaded in Get_Data_To_GridView1; the click handlers
            ' read the selected product from it.
            .Columns(0).Visible = False 'id
            .Columns(1).Width = 40 'ลำดับ
            .Columns(2).Width = 60 'สถานที่เก็บ
            .Columns(3).Width = 60 'group
            .Columns(7).Width = 60 'น้ำหนัก
            .Columns(8).Width = 60 'หน่วยนับ
            .Columns(10).Width = 90 ' หมายเหตุ
        End With

        '------เรียกข้อมูลลง Combobox Combo_group_name---------
        Sql = "select Distinct product_group from tbl_product  Order by product_group ASC"
        ' The query goes through the shared Sql variable, so it must be assigned before this call,
        ' which takes no query argument.
        Call cmd_excuteComboBoxAndListBox(Combo_group_name)
        ' The all-groups entry is appended after the database groups and chosen, so the first fill
        ' applies no group filter (see the test in Get_Data_To_GridView1).
        Combo_group_name.Items.Add("ทั้งหมด")
        Combo_group_name.Text = "ทั้งหมด"
    End Sub
    ''' <summary>
    ''' On a right-click over a cell, makes that cell current and selects its row, so a later action
    ''' works on the row under the pointer.
    ''' </summary>
    Private Sub DataGridView1_MouseDown(sender As Object, e As MouseEventArgs)
        If e.Button = MouseButtons.Right Then
            Dim hti As DataGridView.HitTestInfo
            hti = DataGridView1.HitTest(e.X, e.Y)
            If hti.Type = DataGridViewHitTestType.Cell Then
                DataGridView1.CurrentCell = DataGridView1.Rows(hti.RowIndex).Cells(hti.ColumnIndex)
                DataGridView1.Rows(hti.RowIndex).Selected = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on Shown, which fires once after the first display, so the first fill happens only
    ''' after the group combo already holds the all-groups entry.
    ''' </summary>
    Private Sub frm_product_select_order_Activated(sender As Object, e As EventArgs) Handles MyBase.Shown
        Get_Data_To_GridView1()
    End Sub

    Private Sub Combo_group_name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_group_name.SelectedIndexChanged
        ' Reloads only while the user has focus on the combo, so text or index changes made in
        ' code, such as in Load, don't start an extra query.
        If Combo_group_name.Focused Then
            Call Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Chr(13) is Enter. Setting Handled stops the textbox from processing the key before the
        ' search runs.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Call Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Get_Data_To_GridView1()
    End Sub

    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                Dim Txt_Search_Con As String = real_escape_string(Txt_Search.Text) ' แก้ปัญหา quote
                ' The escaped text is matched as a substring in code, name or size. For "ab" the
                ' result is "(product_code Like '%ab%' OR product_name Like '%ab%' OR product_size
                ' Like '%ab%')". Empty text gives '%%', which matches every non-null value.
                Dim condition As String = String.Format("(product_code Like '%{0}%' OR product_name Like '%{0}%' OR product_size Like '%{0}%')", Txt_Search_Con)
                If Combo_group_name.Text <> "ทั้งหมด" Then
                    ' A group filter is added only when a real group is chosen. The all-groups
                    ' entry leaves the search across every group.
                    condition = condition & String.Format(" AND product_group = '{0}'", real_escape_string(Combo_group_name.Text))
                End If

                ' TOP(50) limits the result to the first 50 matches after sorting by group, then
                ' name.
                Sql = String.Format("select TOP(50) * from tbl_product WHERE {0} Order By product_group,product_name", condition)
                Dim dt As DataTable = cmd_excuteTeDataTable()
                ' Clearing first keeps row index a in step with dt's row a in the loop below.
                .Rows.Clear()
                If dt.Rows.Count > 0 Then
                    For a = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(a).Height = 28
                        .Rows(a).Cells(0).Value = dt.Rows(a)("product_id").ToString
                        ' Display number starts at 1 and follows the sorted query order.
                        .Rows(a).Cells(1).Value = a + 1 'เลขรัน
                        .Rows(a).Cells(2).Value = dt.Rows(a)("product_store").ToString
                        .Rows(a).Cells(3).Value = dt.Rows(a)("product_group").ToString
                        .Rows(a).Cells(4).Value = dt.Rows(a)("product_code").ToString
                        .Rows(a).Cells(5).Value = dt.Rows(a)("product_name").ToString
                        .Rows(a).Cells(6).Value = dt.Rows(a)("product_size").ToString
                        .Rows(a).Cells(7).Value = FormatQuantity(dt.Rows(a)("product_weight_kg"))
                        .Rows(a).Cells(8).Value = dt.Rows(a)("product_unit").ToString
                        .Rows(a).Cells(9).Value = dt.Rows(a)("product_grade").ToString
                        .Rows(a).Cells(10).Value = dt.Rows(a)("product_remark").ToString
                    Next
                End If
            End With
        Catch ex As Exception
            ' Any failure, including a database or formatting error, is shown in a message and the
            ' grid keeps whatever rows were added before it.
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Outside the Try, so the wait cursor is reset after an error too.
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Formats a weight for display. DBNull or 0 gives "0.00". Any other number gets two decimals
    ''' and group separators from the current culture, for example 1234.5 becomes "1,234.50". A
    ''' value that can't convert to Double throws, and the caller's Catch handles it.
    ''' </summary>
    Private Function FormatQuantity(value As Object) As String
        If IsDBNull(value) OrElse Convert.ToDouble(value) = 0 Then
            Return "0.00"
        End If
        Return CDbl(value).ToString("#,##0.00")
    End Function
    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Header clicks report index -1 and are ignored.
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView1

                Dim CountNo As Integer = DataGridView1.Rows.Count
                product_id = ""
                ' Reads the hidden id even if the clicked column isn't the select button. VB
                ' treats Nothing as equal to "", so a blank id cell also skips the selection
                ' below.
                product_id = .Rows(e.RowIndex).Cells(0).Value 'product_id 

                ' Only the column whose header is "เลือก" triggers the copy. Clicks elsewhere just
                ' update product_id.
                If .Columns(e.ColumnIndex).HeaderText = "เลือก" Then 'ปุ่มเลือก
                    If product_id <> "" Then
                        processed_select()
                    End If
                End If
            End With
        End If
    End Sub
    ''' <summary>
    ''' A double-click on any data cell selects the product, with no column check.
    ''' </summary>
    Private Sub DataGridView1_CellMouseDoubleClick_1(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDoubleClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView1
                Dim CountNo As Integer = DataGridView1.Rows.Count
                product_id = ""
                product_id = .Rows(e.RowIndex).Cells(0).Value 'product_id 

                If product_id <> "" Then
                    processed_select()
                End If
            End With
        End If
    End Sub
    ''' <summary>
    ''' The first branch runs only when Lbl_Title matches the ordering title exactly. Any other
    ''' title falls to the processing branch, which then sets its own title. Each branch reloads the
    ''' product by id. dt.Rows(0) throws if the id no longer exists, and the Catch shows the error
    ''' while the form stays open.
    ''' </summary>
    Private Sub processed_select()
        If Lbl_Title.Text = "เลือกสินค้า-สำหรับสั่งผลิต" Then
            Try
                ' frm_order_ad is used through its default form instance, so rows go to that
                ' shared instance.
                With frm_order_ad
                    '-----------------แสดงรายการแรก------------------
                    Sql = String.Format("SELECT * FROM tbl_product WHERE product_id='{0}'", real_escape_string(product_id))
                    Dim dt As DataTable = cmd_excuteTeDataTable()
                    '---------------------------------------------
                    Dim product_code As String = dt.Rows(0)("product_code").ToString
                    Dim product_name As String = dt.Rows(0)("product_name").ToString
                    Dim product_unit As String = dt.Rows(0)("product_unit").ToString
                    Dim product_size As String = dt.Rows(0)("product_size").ToString
                    Dim product_remark As String = dt.Rows(0)("product_remark").ToString
                    With .DataGridView1
                        ' Removes rows with an empty id cell, walking backward so RemoveAt doesn't
                        ' shift rows not yet checked.
                        For i As Integer = .Rows.Count - 1 To 0 Step -1
                            Dim Excel_no As Object = .Rows(i).Cells(1).Value
                            If IsDBNull(Excel_no) OrElse Convert.ToString(Excel_no) = "" Then
                                .Rows.RemoveAt(i)
                            End If
                        Next
                        Dim row_index As Integer
                        ' Duplicate check on the id column. Exit Sub leaves both target grids
                        ' unchanged and this form open.
                        For f = 0 To .Rows.Count - 1
                            Dim product_id2 = .Rows(f).Cells(1).Value 'product_id
                            If product_id2 = product_id Then
                                msg_confirm("รายการนี้คุณได้เลือกใว้แล้ว !", "แจ้งเตือน")
                                Exit Sub
                            End If
                        Next
                        ' The display number is the new row's position after cleanup, so after two
                        ' kept rows it is 3.
                        row_index = .Rows.Add()
                        .Rows(row_index).Height = 28
                        .Rows(row_index).Cells(1).Value = product_id 'ส่งค่า product_id เข้า datagridView 
                        .Rows(row_index).Cells(2).Value = row_index + 1 'ลำดับ
                        .Rows(row_index).Cells(3).Value = product_code 'รหัสสินค้า
                        .Rows(row_index).Cells(4).Value = product_name 'ชื่อสินค้า
                        .Rows(row_index).Cells(5).Value = product_size 'ขนาด(size)
                        .Rows(row_index).Cells(6).Value = product_remark 'หมายเหตุ
                        ' Quantity starts at zero, shown in blue.
                        .Rows(row_index).Cells(7).Value = "0.00" 'จำนวน
                        .Rows(row_index).Cells(7).Style.ForeColor = Color.Blue

                    End With
                    '2 กริดเลือกสินค้า
                    With .DataGridView2
                        ' This second grid has no duplicate check of its own. It stays in step
                        ' because a duplicate has already exited in the loop above.
                        Dim row_index As Integer
                        row_index = .Rows.Add()
                        .Rows(row_index).Height = 28
                        .Rows(row_index).Cells(0).Value = product_id '0.product_id
                        .Rows(row_index).Cells(1).Value = row_index + 1 '1.no
                        .Rows(row_index).Cells(2).Value = product_name
                        .Rows(row_index).Cells(4).Value = ""
                        .Rows(row_index).Cells(5).Value = ""
                        .Rows(row_index).Cells(6).Value = ""
                        .Rows(row_index).Cells(7).Value = ""
                        .Rows(row_index).Cells(8).Value = ""
                        .Rows(row_index).Cells(9).Value = "0.00"
                        .Rows(row_index).Cells(10).Value = "0.00"
                        .Rows(row_index).Cells(11).Value = "0.00"
                    End With
                    ' Closing comes only after both target grids have their rows, so a failure
                    ' keeps this form open.
                    Call Me.Close()
                End With

            Catch ex As Exception
                msg_confirm("ผิดพลาด ! " & ex.Message, "แจ้งเตือน")
            End Try
        Else
            ' Runs for any title other than the ordering one and sets the processing title.
            Lbl_Title.Text = "เลือกสินค้า-สำหรับผลิต"
            Try
                With frm_product_processing
                    Dim product_store As String
                    With .DataGridView1
                        '-----------------แสดงรายการแรก------------------
                        Sql = String.Format("SELECT * FROM tbl_product WHERE product_id='{0}'", real_escape_string(product_id))
                        Dim dt As DataTable = cmd_excuteTeDataTable()
                        '---------------------------------------------
                        Dim product_group As String = dt.Rows(0)("product_group").ToString
                        Dim product_code As String = dt.Rows(0)("product_code").ToString
                        Dim product_name As String = dt.Rows(0)("product_name").ToString
                        Dim product_unit As String = dt.Rows(0)("product_unit").ToString
                        Dim product_size As String = dt.Rows(0)("product_size").ToString
                        ' Stored location, used as the starting value of the combo cell below.
                        product_store = dt.Rows(0)("product_store").ToString
                        Dim product_remark As String = dt.Rows(0)("product_remark").ToString
                        Dim product_weight_kg As String = dt.Rows(0)("product_weight_kg").ToString
                        ' Same backward removal of rows with an empty id cell as in the ordering
                        ' branch.
                        For i As Integer = .Rows.Count - 1 To 0 Step -1
                            Dim Excel_no As Object = .Rows(i).Cells(1).Value
                            If IsDBNull(Excel_no) OrElse Convert.ToString(Excel_no) = "" Then
                                .Rows.RemoveAt(i)
                            End If
                        Next
                        Dim row_index As Integer
                        ' Duplicate id check. On a match, Exit Sub also skips the totals call and
                        ' closing.
                        For f = 0 To .Rows.Count - 1
                            Dim product_id2 = .Rows(f).Cells(1).Value 'product_id
                            If product_id2 = product_id Then
                                msg_confirm("รายการนี้คุณได้เลือกใว้แล้ว !", "แจ้งเตือน")
                                Exit Sub
                            End If
                        Next
                        row_index = .Rows.Add() 'สร้างแถวใหม่
                        .Rows(row_index).Height = 28
                        .Rows(row_index).Cells(1).Value = product_id 'ส่งค่า product_id เข้า datagridView 
                        .Rows(row_index).Cells(2).Value = row_index + 1 'ลำดับ
                        .Rows(row_index).Cells(3).Value = product_group 'กลุ่ม/หมวดหมู่
                        .Rows(row_index).Cells(4).Value = product_code 'รหัสสินค้า
                        .Rows(row_index).Cells(5).Value = product_name 'ชื่อสินค้า
                        .Rows(row_index).Cells(6).Value = product_unit 'หน่วย
                        .Rows(row_index).Cells(7).Value = product_size 'ขนาด
                        .Rows(row_index).Cells(8).Value = product_remark 'หมายเหตุ
                        '----------------เพิ่ม combobox--------------------
                        Dim combobox As DataGridViewComboBoxCell
                        combobox = New DataGridViewComboBoxCell
                        combobox.FlatStyle = FlatStyle.System
                        ' The location cell becomes a per-row combo with four fixed choices. Its
                        ' value starts as the product's stored location.
                        combobox.Items.AddRange(New Object() {"S1", "S2", "S3", "S4"})
                        combobox.Value = product_store
                        ' Replaces the default cell in column 9 of the new row with this combo
                        ' cell.
                        .Item(9, row_index) = combobox

                        '-------------------------------------------------
                        .Rows(row_index).Cells(10).Value = "1" 'เกรดท่อ
                        ' Weight is copied as the raw ToString of the database value, not through
                        ' FormatQuantity.
                        .Rows(row_index).Cells(11).Value = product_weight_kg 'น้ำหนัก
                        .Rows(row_index).Cells(12).Value = "0.00" 'จำนวน-ผลิต
                        .Rows(row_index).Cells(12).Style.ForeColor = Color.Blue
                        'เพิ่มสีแถวอ่าน
                        .Rows(row_index).Cells(2).Style.BackColor = Color.WhiteSmoke
                        .Rows(row_index).Cells(3).Style.BackColor = Color.WhiteSmoke
                        .Rows(row_index).Cells(4).Style.BackColor = Color.WhiteSmoke
                        .Rows(row_index).Cells(5).Style.BackColor = Color.WhiteSmoke
                        .Rows(row_index).Cells(6).Style.BackColor = Color.WhiteSmoke
                        .Rows(row_index).Cells(7).Style.BackColor = Color.WhiteSmoke

                    End With
                    ' Called only after the new row is in place, so it runs with that row present.
                    Call .Sum_total_DataGridView()
                End With
                ' Closes only on success. Errors and duplicates leave this form open for another
                ' choice.
                Call Me.Close()
            Catch ex As Exception
                msg_confirm("ผิดพลาด ! " & ex.Message, "แจ้งเตือน")
            End Try
        End If

    End Sub

End Class
