' Maintains the catalogue of claim materials and service charges in TB_Claim_Prd. It lists,
' searches, adds and deletes rows, and sends checked rows to the claim bill form. Load chooses
' which controls to show from the user's role, fills the group combos, styles the grid and calls
' Get_datagridview. Save, delete and both search controls all refresh through Get_datagridview,
' which rebuilds the grid from scratch. Delete relies on the Rows_ID and Prd_Name fields, which
' the "..." column click sets before the context menu opens.
Imports System, System.Windows.Forms
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Public Class frm_Prd_Claim

    Private Sub frm_Re_Extra_Free_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        ' GroupBox1 is shown only when the division or classification matches one of four role
        ' values, and only then is Combo_Group_Prd filled. Every other user still gets the search
        ' combo and the grid.
        If M_permiss.Division = "กรรมการบริหาร" OrElse M_permiss.Division = "ผู้ช่วยกรรมการบริหาร" Or M_permiss.Classified = "หัวหน้าควบคุมงาน" Or M_permiss.Classified = "admin" Then
            GroupBox1.Visible = True

            'Combobox ค้นหา
            M_cd.Sql = ("select Distinct Prd_Group from TB_Claim_Prd Order by Prd_Group ASC")
            M_cd.cmd_excuteComboBoxAndListBox(Combo_Group_Prd)
            ' The search combo is filled after the SQL above has run. Combo_Prd_Group_Search sets
            ' its own SQL, so the order of these calls does not matter.
            Combo_Prd_Group_Search()
        Else
            GroupBox1.Visible = False

            'Combobox ค้นหา
            Combo_Prd_Group_Search()
        End If

        'ตั้งค่า datagridview
        With DataGridView1
            .Font = New Drawing.Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Drawing.Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            ' Column 0 is never filled by Get_datagridview. Cells 1 to 11 hold data and cell 12 is
            ' the checkbox read by Btn_ad_Claim_Click.
            .Columns(0).Width = 50
        End With

        'แสดงข้อมูล
        Get_datagridview()

    End Sub
    'Combo Group prd search
    Private Sub Combo_Prd_Group_Search()

        M_cd.Sql = ("select Distinct Prd_Group from TB_Claim_Prd Order by Prd_Group ASC")
        M_cd.cmd_excuteComboBoxAndListBox(Combo_Group_Prd_Search)

        ' The extra entry is added after the distinct groups, so it appears last. Get_datagridview
        ' treats it as "no group filter", and setting it as the text makes the first load show
        ' every group.
        Combo_Group_Prd_Search.Items.Add("ทั้งหมด")
        Combo_Group_Prd_Search.Text = "ทั้งหมด"

    End Sub

    'KeyPress 
    Private Sub Txt_Prd_name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Prd_name.KeyPress
        ' Each Enter key press moves focus along name, quantity, unit, price, service price and
        ' then Save. Marking it handled stops the default Enter behaviour.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Qty.Focus()
            Txt_Qty.SelectAll()
        End If
    End Sub

    Private Sub Txt_Qty_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Qty.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Unit.Focus()
            Txt_Unit.SelectAll()
        End If
    End Sub

    Private Sub Txt_Unit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Unit.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Prd_Price.Focus()
            Txt_Prd_Price.SelectAll()
        End If
    End Sub

    Private Sub Txt_Prd_Price_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Prd_Price.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Prd_PriceSV.Focus()
            Txt_Prd_PriceSV.SelectAll()
        End If
    End Sub

    Private Sub Txt_Prd_PriceSV_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Prd_PriceSV.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            btn_Save.Focus()
        End If
    End Sub

    'Leave
    Private Sub Txt_Prd_Price_Leave(sender As Object, e As EventArgs) Handles Txt_Prd_Price.Leave
        ' The price is reformatted on leaving the box, for example 1234.5 becomes "1,234.50".
        ' IsNumeric and CDbl in Btn_save_Click accept the separator, so the formatted text still
        ' passes validation.
        If IsNumeric(Txt_Prd_Price.Text) = True Then
            Dim prd_price As Double = CDbl(Txt_Prd_Price.Text)
            Txt_Prd_Price.Text = prd_price.ToString("#,##0.00")
        Else
            ' Invalid text pulls focus back into the box and selects it, so the user cannot leave
            ' until the value parses.
            Txt_Prd_Price.Focus()
            Txt_Prd_Price.SelectAll()
            M_cd.msg_confirm("กรุณาระบุราคา ให้ถูกต้อง !", "แจ้งเตือน")
        End If
    End Sub

    Private Sub Txt_Prd_PriceSV_Leave(sender As Object, e As EventArgs) Handles Txt_Prd_PriceSV.Leave
        If IsNumeric(Txt_Prd_PriceSV.Text) = True Then
            Dim prd_price As Double = CDbl(Txt_Prd_PriceSV.Text)
            Txt_Prd_PriceSV.Text = prd_price.ToString("#,##0.00")
        Else
            Txt_Prd_PriceSV.Focus()
            Txt_Prd_PriceSV.SelectAll()
            M_cd.msg_confirm("กรุณาระบุค่าช่างบริการ ให้ถูกต้อง !", "แจ้งเตือน")
        End If
    End Sub

    'บันทึก
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If Combo_Group_Prd.Text = "" Then
            M_cd.msg_confirm("กรุณาระบุกลุ่มวัสดุ/ประเภท !", "แจ้งเตือน")
        ElseIf Txt_Prd_name.Text = "" Then
            M_cd.msg_confirm("กรุณาระบุชื่อวัสดุ/ค่าบริการ !", "แจ้งเตือน")
        ElseIf IsNumeric(Txt_Qty.Text) = False Then
            Txt_Qty.Focus()
            Txt_Qty.SelectAll()
            M_cd.msg_confirm("กรุณาระบุจำนวน ให้ถูกต้อง !", "แจ้งเตือน")
        ElseIf IsNumeric(Txt_Prd_Price.Text) = False Then
            Txt_Prd_Price.Focus()
            Txt_Prd_Price.SelectAll()
            M_cd.msg_confirm("กรุณาระบุราคาวัสดุ ให้ถูกต้อง !", "แจ้งเตือน")
        ElseIf IsNumeric(Txt_Prd_PriceSV.Text) = False Then
            Txt_Prd_PriceSV.Focus()
            Txt_Prd_PriceSV.SelectAll()
            M_cd.msg_confirm("กรุณาระบุค่าช่าง ให้ถูกต้อง !", "แจ้งเตือน")
        Else

            ' The name is checked for duplicates before any insert. Any existing row with the same
            ' Prd_Name, in any group, blocks the save, and single quotes are doubled so names
            ' containing an apostrophe still match.
            M_cd.Sql = "select count (*) from TB_Claim_Prd where Prd_Name='" & Replace(Txt_Prd_name.Text, "'", "''") & "'"
            If M_cd.cmd_excuteScalar > 0 Then
                M_cd.msg_confirm("ชื่อวัสดุ/ค่าบริการนี้มีอยู่แล้ว !", "แจ้งเตือน")
                Txt_Prd_name.Focus()
                Txt_Prd_name.SelectAll()
                Exit Sub
            End If

            ' The insert builds its own SqlCommand instead of using a helper. The command runs on
            ' Cn when the connection-switch setting is empty and on Cn2 otherwise.
            M_cd.connect()

            M_cd.Sql = "insert into TB_Claim_Prd (Prd_Group,Prd_Name,Prd_Qty,Prd_Unit,Prd_Price,Prd_PriceSV) values(@Prd_Group,@Prd_Name,@Prd_Qty,@Prd_Unit,@Prd_Price,@Prd_PriceSV)"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If

            M_cd.cmd.Parameters.Clear()
            M_cd.cmd.Parameters.AddWithValue("Prd_Group", Combo_Group_Prd.Text)
            M_cd.cmd.Parameters.AddWithValue("Prd_Name", Txt_Prd_name.Text)
            ' Quantity and both prices are stored as Double, converted from the possibly formatted
            ' text. The Prd_Total_* columns are not written here, yet Get_datagridview reads them
            ' back.
            M_cd.cmd.Parameters.AddWithValue("Prd_Qty", CDbl(Txt_Qty.Text))
            M_cd.cmd.Parameters.AddWithValue("Prd_Unit", Txt_Unit.Text)
            M_cd.cmd.Parameters.AddWithValue("Prd_Price", CDbl(Txt_Prd_Price.Text))
            M_cd.cmd.Parameters.AddWithValue("Prd_PriceSV", CDbl(Txt_Prd_PriceSV.Text))

            ' Zero affected rows counts as a failure. On success the grid is reloaded, the entry
            ' boxes are reset and focus returns to the name for the next item.
            If M_cd.cmd.ExecuteNonQuery = 0 Then
                M_cd.msg_confirm("บันทึกไม่สำเร็จ", "แจ้งเตือน")
            Else
                Get_datagridview()
                Clear_TextBox()
                Txt_Prd_name.Focus()
                Txt_Prd_name.SelectAll()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clear_TextBox resets the boxes to default entry values. Combo_Group_Prd is left unchanged,
    ''' so several items can be entered in the same group one after another.
    ''' </summary>
    Private Sub Clear_TextBox()
        Txt_Prd_name.Text = ""
        Txt_Qty.Text = "1"
        Txt_Unit.Text = "-"
        Txt_Prd_Price.Text = "0.00"
        Txt_Prd_PriceSV.Text = "0.00"

    End Sub

    'Event ค้นหา
    Private Sub Combo_Group_Prd_Search_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Group_Prd_Search.SelectedIndexChanged
        ' The selection made during load does not hold focus, so it skips the reload, and load
        ' calls Get_datagridview itself.
        If Combo_Group_Prd_Search.ContainsFocus = True Then
            Get_datagridview()
        End If
    End Sub

    Private Sub SearchControl1_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl1.KeyUp
        ' Every key release re-queries the database, so the grid filters live as the user types.
        Get_datagridview()
    End Sub

    Private Sub SearchControl1_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SearchControl1.ButtonPressed
        SearchControl1.Text = ""
        Get_datagridview()
    End Sub

    'แสดงข้อมูล
    Friend Sub Get_datagridview()
        ' With the "all" entry, only the name filter applies. Otherwise the group must match
        ' exactly. An empty search text gives Like '%%', which matches every name.
        If Combo_Group_Prd_Search.Text = "ทั้งหมด" Then
            M_cd.Sql = "SELECT * FROM TB_Claim_Prd Where Prd_Name Like '%" & Replace(SearchControl1.Text, "'", "''") & "%' Order by Prd_Name"
        Else
            M_cd.Sql = "SELECT * FROM TB_Claim_Prd Where Prd_Group='" & Replace(Combo_Group_Prd_Search.Text, "'", "''") & "' AND Prd_Name Like '%" & Replace(SearchControl1.Text, "'", "''") & "%' Order by Prd_Name"
        End If
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        With DataGridView1
            ' Clearing the grid also drops any checkbox ticks in column 12, so a search or save
            ' discards selections not yet sent to the bill.
            .Rows.Clear()
            For r As Integer = 0 To dt.Rows.Count - 1
                .Rows.Add()
                .Rows(r).Height = 28
                ' Column 1 is a display sequence rather than the key. For three result rows it
                ' shows 1, 2 and 3, while column 2 keeps RowsID for the delete.
                .Rows(r).Cells(1).Value = r + 1
                .Rows(r).Cells(2).Value = dt.Rows(r).Item("RowsID").ToString
                .Rows(r).Cells(3).Value = dt.Rows(r).Item("Prd_Group").ToString
                .Rows(r).Cells(4).Value = dt.Rows(r).Item("Prd_Name").ToString
                .Rows(r).Cells(5).Value = CDbl(dt.Rows(r).Item("Prd_Qty")).ToString("#,##0.00")
                .Rows(r).Cells(6).Value = dt.Rows(r).Item("Prd_Unit").ToString
                .Rows(r).Cells(7).Value = CDbl(dt.Rows(r).Item("Prd_Price")).ToString("#,##0.00")
                .Rows(r).Cells(8).Value = CDbl(dt.Rows(r).Item("Prd_PriceSV")).ToString("#,##0.00")
                .Rows(r).Cells(9).Value = CDbl(dt.Rows(r).Item("Prd_Total_price")).ToString("#,##0.00")
                .Rows(r).Cells(10).Value = CDbl(dt.Rows(r).Item("Prd_Total_priceSV")).ToString("#,##0.00")
                .Rows(r).Cells(11).Value = CDbl(dt.Rows(r).Item("Prd_Total_priceNext")).ToString("#,##0.00")
            Next
        End With
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Try
            With DataGridView1
                ' Only clicks in the column headed "..." store the row key and name and pop the
                ' context menu at the cursor. Any exception is discarded and the menu is not
                ' shown.
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    Rows_ID = .Rows(e.RowIndex).Cells(2).Value
                    Prd_Name = .Rows(e.RowIndex).Cells(4).Value

                    Dim p As New Point(System.Windows.Forms.Control.MousePosition.X, System.Windows.Forms.Control.MousePosition.Y)
                    Me.ContextMenuStrip1.Show(p)
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub

    'Event ลบออก
    Dim Rows_ID As String
    ''' <summary>
    ''' Rows_ID above and Prd_Name keep the last row chosen through the "..." column.
    ''' Btn_Delete_Click reads them, and they are not cleared afterwards.
    ''' </summary>
    Dim Prd_Name As String
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' The caption is reset each time the menu opens, because an earlier opening by a
        ' restricted user may have changed it.
        Btn_Delete.Text = "1. ลบออก"
        If M_permiss.Division = "กรรมการบริหาร" Or M_permiss.Division = "ผู้ช่วยกรรมการบริหาร" Or M_permiss.Classified = "หัวหน้าควบคุมงาน" Or M_permiss.Classified = "admin" Then
            Btn_Delete.Enabled = True
        Else
            Btn_Delete.Text = "1. ลบออก(จำกัดสิทธ์)"
            Btn_Delete.Enabled = False
        End If
    End Sub

    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        ' Answering No stops before any SQL runs. The confirmation shows Prd_Name so the user can
        ' see which row Rows_ID refers to.
        If M_cd.confirm("คุณต้องการลบข้อมูล (" & Prd_Name & ") " & vbNewLine & vbNewLine & "   ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub

        '===== ลบ SQL =====
        M_cd.Sql = "delete from TB_Claim_Prd where RowsID = '" & Replace(Rows_ID, "'", "''") & "'"
        ' The delete targets the single RowsID taken from grid column 2. Zero affected rows shows
        ' an error and leaves the grid as it is.
        If M_cd.cmd_excuteNonquery = 0 Then
            M_cd.msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
        Else
            M_cd.msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
            Get_datagridview()
        End If
    End Sub

    'ปุ่ม เพิ่มเคลม
    Private Sub Btn_ad_Claim_Click(sender As Object, e As EventArgs) Handles Btn_ad_Claim.Click
        ' Checked rows are counted first, so pressing the button with nothing ticked only warns
        ' and keeps the form open.
        Dim k As Integer = 0
        For a As Integer = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(a).Cells(12).Value = True Then
                k += 1
            End If
        Next

        If k = 0 Then
            M_cd.msg_confirm("กรุณาเช็คบ็อกเลือกรายการ !", "แจ้งเตือน")
        Else

            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                If DataGridView1.Rows(i).Cells(12).Value = True Then
                    With frm_Bil_Claim_ad.DataGridView1
                        ' New rows are appended after any rows already on frm_Bil_Claim_ad. If it
                        ' already has 2 rows, the first added row gets x = 2 and sequence number
                        ' 3.
                        Dim x As Integer = .Rows.Count
                        .Rows.Add()
                        .Rows(x).Height = 28

                        .Rows(x).Cells(2).Value = x + 1
                        .Rows(x).Cells(3).Value = DataGridView1.Rows(i).Cells(3).Value 'กลุ่มวัสดุ/ประเภท
                        .Rows(x).Cells(4).Value = DataGridView1.Rows(i).Cells(4).Value 'ชื่อวัสดุ/ค่าบริการ
                        .Rows(x).Cells(5).Value = DataGridView1.Rows(i).Cells(5).Value 'จำนวน
                        .Rows(x).Cells(6).Value = DataGridView1.Rows(i).Cells(6).Value 'หน่วยนับ
                        ' The money cells already hold formatted text. They are parsed with CDbl
                        ' and formatted again before being copied into the bill grid.
                        .Rows(x).Cells(7).Value = CDbl(DataGridView1.Rows(i).Cells(7).Value).ToString("#,##0.00")  'ราคาวัสดุ/หน่วย
                        .Rows(x).Cells(8).Value = CDbl(DataGridView1.Rows(i).Cells(8).Value).ToString("#,##0.00") 'ค่าช่าง/หน่วย
                        .Rows(x).Cells(9).Value = CDbl(DataGridView1.Rows(i).Cells(9).Value).ToString("#,##0.00") 'รวมค่าวัสดุ
                        .Rows(x).Cells(10).Value = CDbl(DataGridView1.Rows(i).Cells(10).Value).ToString("#,##0.00") 'รวมค่าช่าง
                        .Rows(x).Cells(11).Value = CDbl(DataGridView1.Rows(i).Cells(11).Value).ToString("#,##0.00") 'รวมราคาสุทธิ

                    End With
                End If
            Next

            'รวมราคา 
            frm_Bil_Claim_ad.Datagridview_Sum_Price()
            ' Datagridview_Sum_Price is called once, after all rows are appended, so the bill
            ' total includes every row copied. This form then closes.
            Me.Close()
        End If
    End Sub

End Class
