' Manages bank passbook records for the current shop, which is read from Frm_main.Lbl_ShopID, in
' TB_Book_Bank. A grid lists each book with its received, paid and balance totals taken from
' TB_Book_Bank_Sub, and a column chart plots those totals. Clicking a grid row loads it into the
' editor and switches Btn_Save from add mode to edit mode; Clear_Text switches it back. Each query
' is written to the shared Sql first and then turned into the shared cmd by Prepare_Command or by
' an inline copy of its logic, so every query must be assigned before its command is built. After
' a successful insert, update or delete, the grid and chart are reloaded.
Imports System.ComponentModel
Imports System.Windows.Forms.DataVisualization.Charting

Public Class Frm_Book_Name
    ''' <summary>
    ''' Key of the row last clicked in the grid. The delete button and the context-menu check both
    ''' act on it, so they follow whichever row was clicked most recently.
    ''' </summary>
    Dim Book_ID As String
    Private Sub Frm_Book_Name_Load(sender As Object, e As EventArgs) _
        Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        Me.Icon = My.Resources.Home_icon

        '### Combo_BookBank ###
        Sql = "select Distinct Book_Bank from TB_Book_Bank ORDER BY Book_Bank ASC"
        ' The combo is filled from the query held in the shared Sql, so Sql has to be assigned
        ' before this call.
        cmd_excuteComboBoxAndListBox(Combo_BookBank)

        Search_Data_ToDatagrirdview()
    End Sub

    ''' <summary>
    ''' Opens the connection and builds cmd from the current Sql. An empty connection-string setting
    ''' selects Cn; any other value selects Cn2. Callers add their parameters after this call.
    ''' </summary>
    Private Sub Prepare_Command()
        connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then  ' แบบ  ใช้ ConnectionString กลาง
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else      'แบบอิสระ
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
    End Sub

    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) _
        Handles Btn_Save.Click

        ' Checks run in this order and stop at the first empty field, which then gets focus.
        ' Combo_ConTrol is not checked, so an empty value for it is saved as an empty string.
        If Txt_BookID.Text = "" Then
            msg_error("กรุณา ใส่ข้อมูล เลขบัญชี !", "ผิดพลาด")
            Txt_BookID.Focus()

        ElseIf Txt_BookName.Text = "" Then
            msg_error("กรุณา ใส่ข้อมูล ชื่อสมุดบัญชี !", "ผิดพลาด")
            Txt_BookName.Focus()

        ElseIf Combo_BookBank.Text = "" Then
            msg_error("กรุณา ใส่ข้อมูล ชื่อธนาคาร !", "ผิดพลาด")
            Combo_BookBank.Focus()

        ElseIf Btn_Save.Text = "+ เพิ่ม" Then        ''ตรวจสอบข้อมูลอินพุต เลขที่บัญชี ชื่อบัญชี  
            ' This duplicate test has no Shop_ID filter, so an ID already used in any shop blocks
            ' the insert.
            Sql = "select count (Book_ID) from TB_Book_Bank where Book_ID=@Book_ID"
            Prepare_Command()
            cmd.Parameters.AddWithValue("Book_ID", Txt_BookID.Text)
            If cmd.ExecuteScalar() > 0 Then
                msg_error("เลขสมุดบัญชีนี้มีอยู่แล้ว กรุณาระบุใหม่ !", "ผิดพลาด")
                Txt_BookID.Focus()
                Exit Sub
            End If

            ' Names must also be unique across the whole table. The ID check comes first, so a
            ' clash on both reports only the ID.
            Sql = "select count (Book_Name) from TB_Book_Bank where Book_Name=@Book_Name"
            Prepare_Command()
            cmd.Parameters.AddWithValue("Book_Name", Txt_BookName.Text)
            If cmd.ExecuteScalar() > 0 Then
                msg_error("ชื่อสมุดบัญชีนี้มีอยู่แล้ว กรุณาระบุชื่อให้แตกต่าง !", "ผิดพลาด")
                Txt_BookName.Focus()
                Exit Sub
            End If
            ''################################ ส่วนของการบันทึก #####################################

            If confirm("คุณต้องการ เพิ่มสมุดบัญชี ( " & Txt_BookName.Text & " ) ใช่หรือไม่ ?", "ยืนยัน") =
            MsgBoxResult.No Then
                Exit Sub
            End If

            connect()
            Sql = "insert into TB_Book_Bank(Shop_ID,Book_ID,Book_Name,Book_Bank,Book_Control,Book_Remark) values(@Shop_ID,@Book_ID,@Book_Name,@Book_Bank,@Book_Control,@Book_Remark)"

            If My.Settings.Swicht_ConnectionString_Control = "" Then  ' แบบ  ใช้ ConnectionString กลาง
                cmd = New SqlClient.SqlCommand(Sql, Cn)
            Else      'แบบอิสระ
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If

            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
            cmd.Parameters.AddWithValue("Book_ID", Txt_BookID.Text)
            cmd.Parameters.AddWithValue("Book_Name", Txt_BookName.Text)
            cmd.Parameters.AddWithValue("Book_Bank", Combo_BookBank.Text)
            cmd.Parameters.AddWithValue("Book_Control", Combo_ConTrol.Text)
            cmd.Parameters.AddWithValue("Book_Remark", Txt_Remark.Text)

            ' ExecuteNonQuery returns the affected row count. Zero means nothing was written.
            If cmd.ExecuteNonQuery = 0 Then
                msg_confirm("บันทึก ไม่สำเร็จ", "แจ้งเตือน")
            Else

                Search_Data_ToDatagrirdview()
                msg_ok("บันทึกข้อมูลสำเร็จ", "สำเร็จ")
                ' Clear_Text runs after the grid reload, so the form is back in add mode for the
                ' next entry.
                Clear_Text()
            End If


        Else
            ''################################ ส่วนของการแก้ไขข้อมูล #################################
            If confirm("คุณต้องการ แก้ใขข้อมูลเป็น ( " & Txt_BookName.Text & " ) ใช่หรือไม่ ?", "ยืนยัน") =
            MsgBoxResult.No Then
                Exit Sub
            End If

            connect()

            ' Book_ID cannot change in edit mode because its textbox is disabled. The row is
            ' therefore matched on the original Shop_ID and Book_ID pair.
            Sql = "Update TB_Book_Bank Set Book_Name=@Book_Name, Book_Bank=@Book_Bank,Book_Control=@Book_Control,Book_Remark=@Book_Remark Where Shop_ID=@Shop_ID AND Book_ID=@Book_ID "

            If My.Settings.Swicht_ConnectionString_Control = "" Then  ' แบบ  ใช้ ConnectionString กลาง
                cmd = New SqlClient.SqlCommand(Sql, Cn)
            Else      'แบบอิสระ
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If

            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
            cmd.Parameters.AddWithValue("Book_ID", Txt_BookID.Text)
            cmd.Parameters.AddWithValue("Book_Name", Txt_BookName.Text)
            cmd.Parameters.AddWithValue("Book_Bank", Combo_BookBank.Text)
            cmd.Parameters.AddWithValue("Book_Control", Combo_ConTrol.Text)
            cmd.Parameters.AddWithValue("Book_Remark", Txt_Remark.Text)

            ' Zero affected rows means no row matched this shop and ID, for example because the
            ' row was deleted after it was loaded.
            If cmd.ExecuteNonQuery = 0 Then

                msg_confirm("อัพเกรดข้อมูล ไม่สำเร็จ", "แจ้งเตือน")
            Else

                Search_Data_ToDatagrirdview()
                msg_ok("อัพเกรดข้อมูลสำเร็จ", "สำเร็จ")
                Clear_Text()
            End If
        End If
    End Sub

    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) _
        Handles Btn_Reset.Click
        Clear_Text()
        Search_Data_ToDatagrirdview()
    End Sub

    ''' <summary>
    ''' Resets the editor to add mode. Combo_ConTrol keeps its current selection.
    ''' </summary>
    Private Sub Clear_Text()
        Txt_BookID.Text = ""
        Txt_BookName.Text = ""
        Combo_BookBank.Text = ""
        Txt_Remark.Text = ""

        Txt_BookID.Enabled = True
        Btn_Save.Text = "+ เพิ่ม"
        Btn_Save.ForeColor = Color.Blue
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from scratch, appends a totals row and then redraws the chart. The left
    ''' join keeps books that have no sub rows. For such a book, SUM(isnull(x,0)) over the single
    ''' null-joined row gives 0.00 for all three totals.
    ''' </summary>
    Private Sub Search_Data_ToDatagrirdview()

        With DataGridView1
            ' Clearing first keeps the j-based row indexes below in line with the DataTable rows.
            .Rows.Clear()


            Sql = String.Format(
                "select TB.Book_ID, TB.Book_Name,TB.Book_Bank,TB.Book_Control,TB.Book_Remark, SUM(isnull(TBS.RCV,0))as RCV , SUM(isnull(TBS.Pay,0))as PAY, SUM(isnull(TBS.Balanc,0))as Balanc from TB_Book_Bank TB left join TB_Book_Bank_Sub TBS ON TB.Book_ID=TBS.Book_ID Where TB.Shop_ID=@Shop_ID" &
                " GROUP BY TB.Book_ID, TB.Book_Name,TB.Book_Bank ,TB.Book_Control,TB.Book_Remark Order By TB.Book_Name ASC")
            Prepare_Command()
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)

            Dim dt As New DataTable
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            da.Fill(dt)

            Dim j As Integer
            For j = 0 To dt.Rows.Count - 1
                .Rows.Add()
                .Rows(j).Height = 28 'ขนาดความสูงของแถว

                ' Column 1 holds a display sequence, so the third book alphabetically shows 3. The
                ' cell at index 0 is never set here.
                .Rows(j).Cells(1).Value = j + 1
                .Rows(j).Cells(2).Value = dt.Rows(j).Item("Book_ID").ToString
                .Rows(j).Cells(3).Value = dt.Rows(j).Item("Book_Name").ToString
                .Rows(j).Cells(4).Value = dt.Rows(j).Item("Book_Bank").ToString
                .Rows(j).Cells(5).Value = dt.Rows(j).Item("Book_Control").ToString
                .Rows(j).Cells(6).Value = dt.Rows(j).Item("Book_Remark").ToString
                ' The format adds grouping and two decimals, so 1234.5 becomes "1,234.50".
                .Rows(j).Cells(7).Value = CDbl(dt.Rows(j).Item("RCV")).ToString("#,##0.00")
                .Rows(j).Cells(8).Value = CDbl(dt.Rows(j).Item("PAY")).ToString("#,##0.00")
                .Rows(j).Cells(9).Value = CDbl(dt.Rows(j).Item("Balanc")).ToString("#,##0.00")

                .Rows(j).Cells(7).Style.ForeColor = Color.Green
                .Rows(j).Cells(8).Style.ForeColor = Color.Red
                .Rows(j).Cells(9).Style.ForeColor = Color.Blue

            Next

            '............................ SUM รวม 3 ยอดเงิน ...........................
            Dim smFm = "###,###,##0.00"
            ' These sums run after the data rows are filled and before the totals row exists, so
            ' the totals are not counted in them.
            Dim Sum_RCV As Double = Sum_Column_DataGridView(DataGridView1, 7)
            Dim Sum_Pay As Double = Sum_Column_DataGridView(DataGridView1, 8)
            Dim Sum_Balanc As Double = Sum_Column_DataGridView(DataGridView1, 9)

            With DataGridView1
                ' The count taken before Add is the new row's index. With 3 data rows, the totals
                ' row lands at index 3.
                Dim i As Integer = .Rows.Count
                .Rows.Add(1)
                .Rows(i).Height = 28 'ขนาดความสูงของแถว
                ' The totals label goes in the remark column. The ID cell stays empty, which lets
                ' the click handler ignore this row.
                .Rows(i).Cells(6).Value = "ยอดรวม"
                .Rows(i).Cells(6).Style.Alignment = DataGridViewContentAlignment.MiddleRight

                .Rows(i).Cells(7).Value = Format(Sum_RCV, smFm)
                .Rows(i).Cells(8).Value = Format(Sum_Pay, smFm)
                .Rows(i).Cells(9).Value = Format(Sum_Balanc, smFm)

                .Rows(i).Cells(6).Style.Font = New Font("Tahoma", 11, FontStyle.Bold)
                .Rows(i).Cells(7).Style.Font = New Font("Tahoma", 11, FontStyle.Bold)
                .Rows(i).Cells(8).Style.Font = New Font("Tahoma", 11, FontStyle.Bold)
                .Rows(i).Cells(9).Style.Font = New Font("Tahoma", 11, FontStyle.Bold)

                .Rows(i).Cells(7).Style.ForeColor = Color.Green
                .Rows(i).Cells(8).Style.ForeColor = Color.Red
                .Rows(i).Cells(9).Style.ForeColor = Color.Blue
            End With

        End With

        ' The chart reads its points back from the grid, so it must be redrawn after the grid is
        ' rebuilt.
        Chart1_Shows()

    End Sub

    Private Sub DataGridView1_CellClick(sender As Object,
                                        e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Header clicks give RowIndex -1, and the indexer then raises. The empty Catch drops that
        ' exception along with any other.
        Try
            With DataGridView1
                Book_ID = DataGridView1.Rows(e.RowIndex).Cells(2).Value

                ' An unset cell yields Nothing, which VB compares equal to "". Clicking the totals
                ' row or a blank ID therefore leaves the editor untouched.
                If Book_ID = "" Then

                    Exit Sub
                Else

                    Txt_BookID.Text = .Rows(e.RowIndex).Cells(2).Value
                    Txt_BookName.Text = .Rows(e.RowIndex).Cells(3).Value
                    Combo_BookBank.Text = .Rows(e.RowIndex).Cells(4).Value
                    Combo_ConTrol.Text = .Rows(e.RowIndex).Cells(5).Value
                    Txt_Remark.Text = .Rows(e.RowIndex).Cells(6).Value
                    ' The ID is locked because the update uses it as part of its key.
                    Txt_BookID.Enabled = False
                    Btn_Save.Text = " แก้ใขข้อมูล"
                    Btn_Save.ForeColor = Color.Red

                    Dim i_row As Integer = .Rows.Count
                    Dim Head_Column = .Columns(e.ColumnIndex).HeaderText

                    ' A click in the column headed "..." opens the row menu at the mouse position.
                    ' The row's values are already loaded at that point, so Book_ID is set.
                    If Head_Column = "..." Then
                        Dim Loacte_ContextMenuStrip1 =
                            New Point(MousePosition.X, MousePosition.Y)
                        ContextMenuStrip1.Show(Loacte_ContextMenuStrip1)
                    End If
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Btn_Del1_Click(sender As Object,
                               e As EventArgs) Handles Btn_Del1.Click

        ' The prompt and the delete both use Book_ID from the last grid click, not the textbox.
        If confirm("คุณต้องการ ลบข้อมูลเลขสมุดบัญชี ( " & Book_ID & " ) ใช่หรือไม่ ?",
                   "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If
        Try
            Sql = "delete from TB_Book_Bank Where Shop_ID=@Shop_ID And Book_ID=@Book_ID"
            Prepare_Command()
            cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
            ' If no row has been clicked yet, an empty string is sent in place of Nothing.
            cmd.Parameters.AddWithValue("Book_ID", If(Book_ID, ""))


            If cmd.ExecuteNonQuery() = 0 Then

                msg_confirm("ลบข้อมูล ไม่สำเร็จ", "แจ้งเตือน")
            Else

                Search_Data_ToDatagrirdview()
                Clear_Text()

                msg_ok("ลบข้อมูลสำเร็จ", "สำเร็จ")
            End If
        Catch ex As Exception
            msg_error("ลบข้อมูล ไม่สำเร็จ : " & ex.Message, "ผิดพลาด")

        End Try
    End Sub

    ''' <summary>
    ''' Typed keys are swallowed, so this combo only takes values picked from its list or set by
    ''' code.
    ''' </summary>
    Private Sub Combo_ConTrol_KeyPress(sender As Object,
                                       e As KeyPressEventArgs) Handles Combo_ConTrol.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Runs before the row menu appears. Delete is offered only when the book has no rows in
    ''' TB_Book_Bank_Sub for this shop, so books with transactions cannot be removed.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object,
                                          e As CancelEventArgs) Handles ContextMenuStrip1.Opening

        Sql = "select count (Book_ID) from TB_Book_Bank_Sub where Shop_ID=@Shop_ID And Book_ID=@Book_ID"
        Prepare_Command()
        cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
        cmd.Parameters.AddWithValue("Book_ID", If(Book_ID, ""))
        If cmd.ExecuteScalar() > 0 Then
            Btn_Del1.Enabled = False
        Else
            Btn_Del1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Any of the three series checkboxes toggling redraws the chart with the current grid
    ''' contents.
    ''' </summary>
    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) _
        Handles CheckEdit1.CheckedChanged, CheckEdit2.CheckedChanged, CheckEdit3.CheckedChanged

        Chart1_Shows()
    End Sub

#Region "Chart"

    ''' <summary>
    ''' Each checkbox maps to one series: 1 to received (cell 7), 2 to paid (cell 8) and 3 to
    ''' balance (cell 9), with the book name (cell 3) on the X axis. With no box checked the chart
    ''' is hidden, but the points are still cleared.
    ''' </summary>
    Private Sub Chart1_Shows()
        Cursor.Current = Cursors.WaitCursor
        If CheckEdit1.Checked = False And CheckEdit2.Checked = False And CheckEdit3.Checked = False Then
            Chart1.Visible = False
        Else
            Chart1.Visible = True
        End If

        Try

            Chart1.Series("Series1").Points.Clear()
            Chart1.Series("Series2").Points.Clear()
            Chart1.Series("Series3").Points.Clear()

            Chart1.Series("Series1").ChartType = SeriesChartType.Column
            Chart1.Series("Series2").ChartType = SeriesChartType.Column

            Chart1.Series("Series3").ChartType = SeriesChartType.Column


            ' The loop reaches the totals row, whose name cell is Nothing. Its ToString raises,
            ' and the empty Catch ends the plotting there, so the totals row is never drawn.
            For J As Integer = 0 To DataGridView1.Rows.Count - 1
                If CheckEdit1.Checked = True Then
                    Chart1.Series("Series1").Points.AddXY(DataGridView1.Rows(J).Cells(3).Value.ToString,
                                                          DataGridView1.Rows(J).Cells(7).Value.ToString)
                End If
                If CheckEdit2.Checked = True Then
                    Chart1.Series("Series2").Points.AddXY(DataGridView1.Rows(J).Cells(3).Value.ToString,
                                                          DataGridView1.Rows(J).Cells(8).Value.ToString)
                End If

                If CheckEdit3.Checked = True Then
                    Chart1.Series("Series3").Points.AddXY(DataGridView1.Rows(J).Cells(3).Value.ToString,
                                                          DataGridView1.Rows(J).Cells(9).Value.ToString)
                End If
            Next

        Catch ex As Exception

        End Try

    End Sub

#End Region

End Class
