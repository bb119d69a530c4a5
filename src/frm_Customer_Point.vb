' Shows customers' points, point value and Line messaging settings in a grid, filters them by text
' and customer group, and applies one bulk change to every row shown. Each query is placed in the
' shared sql field just before a helper runs it, so that field must be set first. Four mode check
' boxes pick what the bulk button writes, and their handlers keep at most one of them ticked.
' Columns_ForeColor marks the column that mode targets. After each bulk run, Search_Customer
' reloads the grid with the current filter.
Imports System.Data.SqlClient
Public Class frm_Customer_Point
    ''' <summary>
    ''' Fills the grid first, then loads group names into the group combo. The group list only feeds
    ''' the filter and does not change the grid here.
    ''' </summary>
    Private Sub frm_Customer_Point_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Refresh_Datagrid()
        sql = "select Grp_Cus_Name from tb_Customer_Group"
        cmd_excuteComboBoxAndListBox(Comb_grp)
    End Sub
    ''' <summary>
    ''' Loads every customer with no filter, then sizes, relabels and recolors the columns. The ten
    ''' selected columns must stay in step with the ten widths and the ten headers in
    ''' Change_datagrid_column.
    ''' </summary>
    Private Sub Refresh_Datagrid()
        sql = "select Grp_Cus_Name,Cus_ID,Cus_Name_Last,Cus_Address,Cus_Address2,Cus_Phone,Cus_Point,Cus_Point_Value,Cus_Open_Post,Cus_Messages from tb_Customer"
        DataGridView1.DataSource = cmd_excuteTeDataTable()
        With DataGridView1
            .Columns(0).Width = 120
            .Columns(1).Width = 120
            .Columns(2).Width = 140
            .Columns(3).Width = 180
            .Columns(4).Width = 100
            .Columns(5).Width = 100
            .Columns(6).Width = 100
            .Columns(7).Width = 100
            .Columns(8).Width = 100
            .Columns(9).Width = 300
        End With
        Change_datagrid_column()
        Columns_ForeColor()
        ' The message list is cleared before refilling, so repeated refreshes do not pile up
        ' duplicates. It holds "-" plus two preset thank-you texts that the message mode can
        ' write.
        Comb_Cus_Messages.Items.Clear()
        Comb_Cus_Messages.Items.Add("-")
        Comb_Cus_Messages.Items.Add("...ขอขอบคุณท่านที่ใช้บริการ...")
        Comb_Cus_Messages.Items.Add("ขอขอบคุณท่านที่ใช้บริการ และมีความยินดีเป็นอย่างยิ่งที่จะบริการในครั้งต่อๆไป")
    End Sub
    ''' <summary>
    ''' Renames headers by position, so header i labels the i-th column the query returns. A query
    ''' with more than ten columns would run past the end of this array.
    ''' </summary>
    Sub Change_datagrid_column()
        Dim Header_text() As String = {"กลุ่มลูกค้า", "รหัสลูกค้า", "ชื่อ-นามสกุลลูกค้า", "ที่อยู่(1)", "ที่อยู่(2)", "เบอรืโทร", "แต้มสะสม", "มูลค่าของแต้ม(บาท)", "ปิด/เปิดส่งข้อมูลLine", "ข้อความที่ส่งLine"}
        For i As Integer = 0 To DataGridView1.ColumnCount - 1
            DataGridView1.Columns(i).HeaderText = Header_text(i)
        Next
    End Sub
    ''' <summary>
    ''' Finds the four editable columns by database name rather than by position. It paints the one
    ''' the ticked mode will change blue and the other three black.
    ''' </summary>
    Private Sub Columns_ForeColor()
        Dim point As Integer = DataGridView1.Columns("Cus_Point").DisplayIndex
        Dim value As Integer = DataGridView1.Columns("Cus_Point_Value").DisplayIndex
        Dim Post As Integer = DataGridView1.Columns("Cus_Open_Post").DisplayIndex
        Dim Messages As Integer = DataGridView1.Columns("Cus_Messages").DisplayIndex

        ' The If chain is tested in order: point, point value, Line on/off, message. If several
        ' boxes were ticked, the first one in that order wins. With no mode ticked, all four
        ' columns go black.
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            If Chk_PointALL.Checked = True Then
                DataGridView1.Rows.Item(i).Cells.Item(point).Style.ForeColor = Color.Blue
                DataGridView1.Rows.Item(i).Cells.Item(value).Style.ForeColor = Color.Black
                DataGridView1.Rows.Item(i).Cells.Item(Post).Style.ForeColor = Color.Black
                DataGridView1.Rows.Item(i).Cells.Item(Messages).Style.ForeColor = Color.Black
            ElseIf Chk_PointVaLue_ALL.Checked = True Then
                DataGridView1.Rows.Item(i).Cells.Item(value).Style.ForeColor = Color.Blue
                DataGridView1.Rows.Item(i).Cells.Item(point).Style.ForeColor = Color.Black
                DataGridView1.Rows.Item(i).Cells.Item(Post).Style.ForeColor = Color.Black
                DataGridView1.Rows.Item(i).Cells.Item(Messages).Style.ForeColor = Color.Black
            ElseIf Chk_ON_OFF_Post_Messages.Checked = True Then
                DataGridView1.Rows.Item(i).Cells.Item(Post).Style.ForeColor = Color.Blue
                DataGridView1.Rows.Item(i).Cells.Item(value).Style.ForeColor = Color.Black
                DataGridView1.Rows.Item(i).Cells.Item(point).Style.ForeColor = Color.Black
                DataGridView1.Rows.Item(i).Cells.Item(Messages).Style.ForeColor = Color.Black
            ElseIf Chk_Messages.Checked = True Then
                DataGridView1.Rows.Item(i).Cells.Item(Messages).Style.ForeColor = Color.Blue
                DataGridView1.Rows.Item(i).Cells.Item(Post).Style.ForeColor = Color.Black
                DataGridView1.Rows.Item(i).Cells.Item(value).Style.ForeColor = Color.Black
                DataGridView1.Rows.Item(i).Cells.Item(point).Style.ForeColor = Color.Black
            Else
                DataGridView1.Rows.Item(i).Cells.Item(value).Style.ForeColor = Color.Black
                DataGridView1.Rows.Item(i).Cells.Item(point).Style.ForeColor = Color.Black
                DataGridView1.Rows.Item(i).Cells.Item(Post).Style.ForeColor = Color.Black
                DataGridView1.Rows.Item(i).Cells.Item(Messages).Style.ForeColor = Color.Black
            End If
        Next
    End Sub
    ''' <summary>
    ''' Reset button. Clearing the search text raises TextChanged, which runs a filtered search with
    ''' an empty pattern. Refresh_Datagrid then reloads the full list anyway.
    ''' </summary>
    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        txt_Search.Text = ""
        Comb_grp.Text = ""

        Refresh_Datagrid()
    End Sub
    ''' <summary>
    ''' Every keystroke requeries the database, so the grid always matches the current text.
    ''' </summary>
    Private Sub txt_Search_TextChanged(sender As Object, e As EventArgs) Handles txt_Search.TextChanged
        Search_Customer()
    End Sub
    ''' <summary>
    ''' Builds the filter query from the search box and the group combo. Each single quote is
    ''' doubled, so a name like O'Neil becomes O''Neil and stays inside the quoted pattern.
    ''' </summary>
    Private Sub Search_Customer()
        Dim search_text As String = txt_Search.Text.Replace("'", "''")
        Dim group_text As String = Comb_grp.Text.Replace("'", "''")
        ' With no group, the text is matched as a substring against seven columns joined by OR.
        ' For example, "08" matches any row whose ID, phone or address contains 08. Cus_Point is
        ' compared as text, so "5" also matches points such as 15 or 50.
        If Comb_grp.Text = "" Then
            sql = String.Format("select Grp_Cus_Name,Cus_ID,Cus_Name_Last,Cus_Address,Cus_Address2,Cus_Phone,Cus_Point,Cus_Point_Value,Cus_Open_Post,Cus_Messages from tb_customer where Grp_Cus_Name like '%{0}%' or Cus_ID like '%{0}%' or Cus_Name_Last like '%{0}%' or Cus_Address like '%{0}%' or Cus_Address2 like '%{0}%' or Cus_Phone like '%{0}%' or Cus_Point like '%{0}%'", search_text)
            DataGridView1.DataSource = cmd_excuteTeDataTable()
        Else
            sql = String.Format("select Grp_Cus_Name,Cus_ID,Cus_Name_Last,Cus_Address,Cus_Address2,Cus_Phone,Cus_Point,Cus_Point_Value,Cus_Open_Post,Cus_Messages from tb_customer where Cus_Name_Last like '%" & search_text & "%' and Grp_Cus_Name like '%" & group_text & "%'")
            DataGridView1.DataSource = cmd_excuteTeDataTable()
        End If
        With DataGridView1
            .Columns(0).Width = 120
            .Columns(1).Width = 120
            .Columns(2).Width = 140
            .Columns(3).Width = 180
            .Columns(4).Width = 100
            .Columns(5).Width = 100
            .Columns(6).Width = 100
            .Columns(7).Width = 100
            .Columns(8).Width = 100
            .Columns(9).Width = 300
        End With
        ' Rebinding the DataSource rebuilds the columns and their styles, so headers and colors
        ' must be applied again after every search.
        Change_datagrid_column()
        Columns_ForeColor()
    End Sub

    Private Sub Comb_grp_SelectedIndexChanged(sender As Object, e As EventArgs)
        Search_Customer()
    End Sub

    ''' <summary>
    ''' Ticking point mode shows the amount box with the point unit, hides the baht hint and unticks
    ''' the other three modes. Each untick fires that box's own handler, which only recolors because
    ''' its Checked is now False.
    ''' </summary>
    Private Sub Chk_PointALL_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_PointALL.CheckedChanged
        If Chk_PointALL.Checked = True Then
            Group_Amount_Chang.Visible = True
            Lbl_Unit.Text = "แต้ม"
            Chk_PointVaLue_ALL.Checked = False
            Lbl_Detail_show.Visible = False
            Group_ON_OFF_Line.Visible = False
            Chk_ON_OFF_Post_Messages.Checked = False
            Group_Messages.Visible = False
            Chk_Messages.Checked = False
        End If
        Columns_ForeColor()
    End Sub
    ''' <summary>
    ''' Same as point mode, but the amount box is labelled in baht and the detail label is shown.
    ''' The entered number becomes the value of one point.
    ''' </summary>
    Private Sub Chk_PointVaLue_ALL_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_PointVaLue_ALL.CheckedChanged
        If Chk_PointVaLue_ALL.Checked = True Then
            Group_Amount_Chang.Visible = True
            Lbl_Detail_show.Visible = True
            Lbl_Unit.Text = "บาท"
            Chk_PointALL.Checked = False
            Group_ON_OFF_Line.Visible = False
            Chk_ON_OFF_Post_Messages.Checked = False
            Group_Messages.Visible = False
            Chk_Messages.Checked = False
        End If
        Columns_ForeColor()
    End Sub
    ''' <summary>
    ''' Bulk apply. Whatever mode is ticked, the same value is written to every row currently in the
    ''' grid, so the search and group filter decide which customers change.
    ''' </summary>
    Private Sub CheckButton2_Click(sender As Object, e As EventArgs) Handles CheckButton2.Click

        ' With an empty grid there is nothing to update. This check also keeps the final reselect
        ' from indexing a missing row.
        If DataGridView1.Rows.Count = 0 Then
            msg_error("ยังไม่มีข้อมูลหรือรายการ !", "ผิดพลาด")
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor
        If Chk_PointALL.Checked = True Then
            If confirm("คุณต้องการใส่จำนวน  " & Txt_AdPoint.Text & " แต้ม  ลงตามรายการที่คุณเลือกนี้ ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If

            ' Cell 1 holds Cus_ID from the query's column order. The value is set, not added: with
            ' "50" entered and three rows shown, all three customers end with Cus_Point = 50.
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                Dim cus_ID As String = DataGridView1.Rows(i).Cells(1).Value
                ' Empty or non-numeric input such as "abc" is reported and the loop stops, so
                ' nothing is written for that row.
                Dim point_change As Double
                If Not Double.TryParse(Txt_AdPoint.Text, point_change) Then
                    Cursor.Current = Cursors.Default
                    msg_error("กรุณาใส่จำนวนเป็นตัวเลข !", "ผิดพลาด")
                    Exit Sub
                End If
                ' Moving the current cell and repainting on each pass shows the user which row is
                ' being written.
                DataGridView1.CurrentCell = DataGridView1.Item(0, i)
                DataGridView1.Refresh()
                sql = "update tb_customer set Cus_Point=@Cus_Point where Cus_id=@Cus_id"
                ' An empty Swicht_ConnectionString_Control setting sends the update through Cn;
                ' any other value uses Cn2. This choice repeats in every mode.
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New SqlCommand(sql, Cn)
                Else
                    cmd = New SqlCommand(sql, Cn2)
                End If
                ' A fresh SqlCommand is built on each pass. Clearing its parameters keeps exactly
                ' the two named values for this row.
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("Cus_Point", point_change)
                cmd.Parameters.AddWithValue("Cus_id", cus_ID)
                ' Zero affected rows means no customer had that ID. The loop stops there, and rows
                ' already written keep their new values because there is no transaction.
                If cmd.ExecuteNonQuery = 0 Then
                    msg_error("Update_tb_customer_Point ไม่สำเร็จ !", "ผิดพลาด")
                    Exit Sub
                End If
            Next
            ' Reloads with the current filter so the grid shows the written values, then selects
            ' the last row. The check on 178 covers a reload that returns no rows.
            Search_Customer()
            Dim _AllRowPosition As Integer = DataGridView1.Rows.Count - 1
            If _AllRowPosition >= 0 Then
                DataGridView1.CurrentCell = DataGridView1.Item(0, _AllRowPosition)
            End If
            msg_ok("ระบบดำเนการเปลี่ยน จำนวนแต้ม สำเร็จ ", "สำเร็จ")

        ElseIf Chk_PointVaLue_ALL.Checked = True Then
            If confirm("คุณต้องการเปลี่ยน มูลค่า 1 แต้ม มีค่า =  " & Txt_AdPoint.Text & " บาท  ลงตามรายการที่คุณเลือกใว้นี้ ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            ' Sets Cus_Point_Value on each listed row. A valid entry such as "0.25" is stored as a
            ' Double for every customer shown.
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                Dim cus_ID As String = DataGridView1.Rows(i).Cells(1).Value
                Dim point_value_change As Double
                If Not Double.TryParse(Txt_AdPoint.Text, point_value_change) Then
                    Cursor.Current = Cursors.Default
                    msg_error("กรุณาใส่จำนวนเป็นตัวเลข !", "ผิดพลาด")
                    Exit Sub
                End If
                DataGridView1.CurrentCell = DataGridView1.Item(0, i)
                DataGridView1.Refresh()
                sql = "update tb_customer set Cus_Point_Value=@Cus_Point_Value where Cus_id=@Cus_id"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New SqlCommand(sql, Cn)
                Else
                    cmd = New SqlCommand(sql, Cn2)
                End If
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("Cus_Point_Value", point_value_change)
                cmd.Parameters.AddWithValue("Cus_id", cus_ID)
                If cmd.ExecuteNonQuery = 0 Then
                    msg_error("Update_tb_customer_Point_value ไม่สำเร็จ !", "ผิดพลาด")
                    Exit Sub
                End If
            Next
            Search_Customer()
            Dim _AllRowPosition As Integer = DataGridView1.Rows.Count - 1
            DataGridView1.CurrentCell = DataGridView1.Item(0, _AllRowPosition)
            msg_ok("ระบบดำเนการเปลี่ยน จำนวนแต้ม สำเร็จ ", "สำเร็จ")
        ElseIf Chk_ON_OFF_Post_Messages.Checked = True Then
            ' Before the loop, the confirmation text follows the on/off box, so the user confirms
            ' the direction that will be written.
            If Chk_ON_OFF_Line.Checked = True Then
                If confirm("คุณต้องการตั้งค่าการ เปิด การส่งข้อความทางไลน์ ตามรายการที่คุณเลือกใว้นี้ ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                    Exit Sub
                End If
            Else
                If confirm("คุณต้องการตั้งค่าการ ปิด การส่งข้อความทางไลน์ ตามรายการที่คุณเลือกใว้นี้ ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                    Exit Sub
                End If
            End If

            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                Dim cus_ID As String = DataGridView1.Rows(i).Cells(1).Value
                Dim point_change As Double = Val(Txt_AdPoint.Text)
                DataGridView1.CurrentCell = DataGridView1.Item(0, i)
                DataGridView1.Refresh()
                ' Only the ID is a parameter here. The on/off box picks a query with a fixed 1
                ' (on) or 0 (off) for Cus_Open_Post.
                If Chk_ON_OFF_Line.Checked = True Then
                    sql = "update tb_customer set Cus_Open_Post=1 where Cus_id=@Cus_id"
                Else
                    sql = "update tb_customer set Cus_Open_Post=0 where Cus_id=@Cus_id"
                End If

                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New SqlCommand(sql, Cn)
                Else
                    cmd = New SqlCommand(sql, Cn2)
                End If
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("Cus_id", cus_ID)
                If cmd.ExecuteNonQuery = 0 Then
                    msg_error("Update_tb_customer_Cus_Open_Post ไม่สำเร็จ !", "ผิดพลาด")
                    Exit Sub
                End If
            Next
            Search_Customer()
            Dim _AllRowPosition As Integer = DataGridView1.Rows.Count - 1
            DataGridView1.CurrentCell = DataGridView1.Item(0, _AllRowPosition)
            msg_ok("ระบบดำเนการเปลี่ยน การตั้งค่าการส่งข้อความ สำเร็จ ", "สำเร็จ")
        ElseIf Chk_Messages.Checked = True Then
            If confirm("คุณต้องการเปลี่ยน ข้อความที่ส่งทางไลน์ ตามรายการที่คุณเลือกใว้นี้ ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            ' Writes the message combo's current text, which can be a preset item or typed text,
            ' into Cus_Messages for each listed row.
            For i As Integer = 0 To DataGridView1.Rows.Count - 1
                Dim cus_ID As String = DataGridView1.Rows(i).Cells(1).Value
                Dim messages_show As String = Comb_Cus_Messages.Text
                DataGridView1.CurrentCell = DataGridView1.Item(0, i)
                DataGridView1.Refresh()
                sql = "Update tb_customer Set Cus_Messages=@Cus_Messages where Cus_id=@Cus_id"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New SqlCommand(sql, Cn)
                Else
                    cmd = New SqlCommand(sql, Cn2)
                End If
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("Cus_Messages", messages_show)
                cmd.Parameters.AddWithValue("Cus_id", cus_ID)
                If cmd.ExecuteNonQuery = 0 Then
                End If
            Next
            Search_Customer()
            Dim _AllRowPosition As Integer = DataGridView1.Rows.Count - 1
            DataGridView1.CurrentCell = DataGridView1.Item(0, _AllRowPosition)
            msg_ok("ระบบดำเนการเปลี่ยน ข้อความที่ส่งทางไลน์ สำเร็จ ", "สำเร็จ")
        Else
            ' Reached when no mode is ticked. Nothing is written and the method leaves at once.
            msg_confirm("กรุณาติ้กเลือกการทำงาน", "แจ้งเตือน")
            Exit Sub
        End If
        ' Restores the normal cursor after a successful run of any mode.
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Changing the group reruns the search, combining the new group with the current search text.
    ''' </summary>
    Private Sub Comb_grp_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles _
        Comb_grp.SelectedIndexChanged
        Search_Customer()
    End Sub

    ''' <summary>
    ''' Green means the bulk run will write 1 (send on); red means it will write 0.
    ''' </summary>
    Private Sub Chk_ON_OFF_Line_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_ON_OFF_Line.CheckedChanged
        If Chk_ON_OFF_Line.Checked = True Then
            Chk_ON_OFF_Line.ForeColor = Color.Green
        Else
            Chk_ON_OFF_Line.ForeColor = Color.Red
        End If
    End Sub

    ''' <summary>
    ''' Ticking Line mode shows the on/off group, hides the amount and message groups, and unticks
    ''' the other modes. It then recolors so Cus_Open_Post is highlighted.
    ''' </summary>
    Private Sub Chk_ON_OFF_Post_Messages_CheckedChanged(sender As Object, e As EventArgs) Handles _
        Chk_ON_OFF_Post_Messages.CheckedChanged
        If Chk_ON_OFF_Post_Messages.Checked = True Then
            Group_ON_OFF_Line.Visible = True
            Chk_PointALL.Checked = False
            Chk_PointVaLue_ALL.Checked = False
            Group_Amount_Chang.Visible = False
            Group_Messages.Visible = False
            Chk_Messages.Checked = False
        End If
        Columns_ForeColor()
    End Sub

    ''' <summary>
    ''' Shows the message picker and unticks the other three modes. Setting Checked to True again
    ''' while it is already True raises no further change event.
    ''' </summary>
    Private Sub Chk_Messages_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Messages.CheckedChanged
        If Chk_Messages.Checked = True Then
            Group_Messages.Visible = True
            Chk_Messages.Checked = True
            Group_ON_OFF_Line.Visible = False
            Chk_ON_OFF_Post_Messages.Checked = False
            Chk_PointALL.Checked = False
            Chk_PointVaLue_ALL.Checked = False
            Group_Amount_Chang.Visible = False
        End If
        Columns_ForeColor()
    End Sub

    ''' <summary>
    ''' Removes the selected row from the grid's list without any database command here. Since bulk
    ''' apply walks the grid rows, a removed customer is left out of the next run. If no whole row
    ''' is selected, SelectedRows(0) throws and the user is asked to select a full row.
    ''' </summary>
    Private Sub CheckButton4_Click(sender As Object, e As EventArgs) Handles CheckButton4.Click
        Try
            DataGridView1.Rows.Remove(DataGridView1.SelectedRows(0))
        Catch ex As Exception
            msg_error("กรุณาเลือกรายการแบบบันทัด !", "ผิดพลาด")
        End Try
    End Sub
End Class
