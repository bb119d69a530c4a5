' Implements a lookup dialog that lists distinct past entries from tb_Book_ACC whose Detail
' contains the typed text and copies the chosen row back into frm_Save_Money. Searching runs from
' the button, from Enter, from toggling the price checkbox, and from a delayed action after each
' key release. The query depends on frm_Save_Money.Txt_Type_M, so that form's type must be set
' before a search. Picking a row, by the button column or a double-click, writes Detail, Unit and
' price into frm_Save_Money and closes this dialog.
Imports DevExpress.XtraEditors
Public Class frm_Select_Detail

    Private Sub frm_Select_Detail_Load(sender As Object, e As EventArgs) Handles Me.Load
    End Sub

    Private Sub Btn_search_Click(sender As Object, e As EventArgs) Handles Btn_search.Click
        Search_Data()
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Chr(13) is Enter; marking it handled keeps it out of the text box, and the search runs
        ' at once instead of after the delay.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Search_Data()
        End If
    End Sub

    Private Sub Chk_Price_Shows_CheckStateChanged(sender As Object, e As EventArgs) Handles Chk_Price_Shows.CheckStateChanged
        Search_Data()
    End Sub

    'แสดงผลค้นหาข้อมูลตามพิมพ์เรียลไทม์
    Private Sub Txt_Search_KeyUp(sender As Object, e As KeyEventArgs) Handles Txt_Search.KeyUp
        ' Each key release hands Search_Data to M_gn.StartDelayedAction with the value 1500 and a
        ' key string specific to this search box.
        M_gn.StartDelayedAction("frm_select_detail_txt_search", 1500, (Sub()

                                                                           Call Search_Data()
                                                                       End Sub))
    End Sub

    'ค้นหาข้อมูล
    Friend Sub Search_Data()
        Cursor.Current = Cursors.WaitCursor
        Try

            ' Single quotes are doubled because the cleaned text is placed directly inside a
            ' quoted LIKE pattern.
            Dim lot_input As String = M_gn.CleanTextinput(Txt_Search.Text).Replace("'", "''")
            ' With prices shown, the money columns are selected too; the row's Type_M decides
            ' which one is displayed later.
            If Chk_Price_Shows.Checked = True Then
                ' "บันทึกรายรับ" limits results to Type_M 'รายรับ'; "บันทึกรายจ่าย" limits them to
                ' 'รายจ่าย'.
                If frm_Save_Money.Txt_Type_M.Text = "บันทึกรายรับ" Then
                    M_cd.Sql = String.Format("SELECT DISTINCT Detail, Unit, Type_M, Money_RCV, Money_Pay FROM tb_Book_ACC Where Detail Like '%" + lot_input + "%' AND Type_M='รายรับ' ORDER BY Detail ASC")
                ElseIf frm_Save_Money.Txt_Type_M.Text = "บันทึกรายจ่าย" Then
                    M_cd.Sql = String.Format("SELECT DISTINCT Detail, Unit, Type_M, Money_RCV, Money_Pay FROM tb_Book_ACC Where Detail Like '%" + lot_input + "%' AND Type_M='รายจ่าย' ORDER BY Detail ASC")
                End If
            Else
                If frm_Save_Money.Txt_Type_M.Text = "บันทึกรายรับ" Then
                    M_cd.Sql = String.Format("SELECT DISTINCT Detail, Unit, Type_M FROM tb_Book_ACC Where Detail Like '%" + lot_input + "%' AND Type_M='รายรับ' ORDER BY Detail ASC")
                ElseIf frm_Save_Money.Txt_Type_M.Text = "บันทึกรายจ่าย" Then
                    M_cd.Sql = String.Format("SELECT DISTINCT Detail, Unit, Type_M FROM tb_Book_ACC Where Detail Like '%" + lot_input + "%' AND Type_M='รายจ่าย' ORDER BY Detail ASC")
                End If

            End If
            Dim Dt_list As DataTable = M_cd.cmd_excuteTeDataTable
            With DataGridView1
                ' Setting ColumnCount to 4 removes columns from the end, which drops the button
                ' column from any earlier search, so only one is added below.
                .ColumnCount = 4
                .Font = New Font("Tahoma", 11, FontStyle.Regular)
                .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .AllowUserToResizeColumns = True
                .AllowUserToResizeRows = False
                .AllowUserToAddRows = False
                .Columns(1).ReadOnly = True
                .Columns(2).ReadOnly = True
                .Columns(3).ReadOnly = True
                Dim btnEdit As New DataGridViewButtonColumn()
                btnEdit.HeaderText = "เลือกรายการ"
                btnEdit.Text = "เลือก"
                btnEdit.UseColumnTextForButtonValue = True
                btnEdit.FlatStyle = FlatStyle.Flat
                btnEdit.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                btnEdit.DefaultCellStyle.ForeColor = Color.Blue
                .Columns.Add(btnEdit)
                btnEdit.Width = 100
                ' Rows are rebuilt from scratch on every search; column 0 holds a 1-based running
                ' number, so the third result shows 3.
                .Rows.Clear()
                For i As Integer = 0 To Dt_list.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 25
                    .Rows(i).Cells(0).Value = i + 1


                    .Rows(i).Cells(1).Value = Dt_list.Rows(i)("Detail").ToString
                    .Rows(i).Cells(2).Value = Dt_list.Rows(i)("Unit").ToString
                    If Chk_Price_Shows.Checked = True Then
                        .Columns(3).Visible = True
                        ' Income rows take the price from Money_RCV and show Detail in green; any
                        ' other Type_M uses Money_Pay and red.
                        If Dt_list.Rows(i)("Type_M").ToString = "รายรับ" Then
                            ' The price becomes formatted text, for example 1234.5 displays as
                            ' "1,234.50", and that string is what gets copied into Txt_Price.
                            .Rows(i).Cells(3).Value = CDbl(Dt_list.Rows(i)("Money_RCV")).ToString("#,##0.00")
                            .Rows(i).Cells(1).Style.ForeColor = Color.Green
                        Else
                            .Rows(i).Cells(3).Value = CDbl(Dt_list.Rows(i)("Money_Pay")).ToString("#,##0.00")
                            .Rows(i).Cells(1).Style.ForeColor = Color.Red
                        End If
                    Else
                        ' Without prices, column 3 is hidden, but the colours still tell income
                        ' from expense.
                        .Columns(3).Visible = False
                        If Dt_list.Rows(i)("Type_M").ToString = "รายรับ" Then
                            .Rows(i).Cells(1).Style.ForeColor = Color.Green
                        Else
                            .Rows(i).Cells(1).Style.ForeColor = Color.Red
                        End If
                    End If


                Next
            End With
        Catch ex As Exception
            XtraMessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            ' Only clicks in the column titled "เลือกรายการ" select a row; any exception, such as
            ' one from a header click, is caught and ignored.
            If Not DataGridView1.Columns(e.ColumnIndex).HeaderText = "เลือกรายการ" Then Exit Sub
            With frm_Save_Money
                .Txt_Detail.Text = CStr(DataGridView1.Rows(e.RowIndex).Cells(1).Value)
                .Txt_Unit.Text = CStr(DataGridView1.Rows(e.RowIndex).Cells(2).Value)
                If Chk_Price_Shows.Checked = True Then
                    ' Column 3 is read only when prices are shown; otherwise the price is reset to
                    ' "0.00".
                    .Txt_Price.Text = CStr(DataGridView1.Rows(e.RowIndex).Cells(3).Value)
                Else
                    .Txt_Price.Text = "0.00"
                End If

            End With
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        ' A double-click on any cell also selects, but header double-clicks, where RowIndex is -1,
        ' are skipped.
        If e.RowIndex < 0 Then Exit Sub
        With frm_Save_Money
            .Txt_Detail.Text = CStr(DataGridView1.Rows(e.RowIndex).Cells(1).Value)
            .Txt_Unit.Text = CStr(DataGridView1.Rows(e.RowIndex).Cells(2).Value)
            If Chk_Price_Shows.Checked = True Then
                .Txt_Price.Text = CStr(DataGridView1.Rows(e.RowIndex).Cells(3).Value)
            Else
                .Txt_Price.Text = "0.00"
            End If

        End With
        Me.Close()
    End Sub
End Class
