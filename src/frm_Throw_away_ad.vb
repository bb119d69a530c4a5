' Records items thrown away under a bill number: a header row goes into TB_Throw_away and one line
' per ListView row goes into TB_In_Out_Sub. Each query is built by assigning the shared Sql
' variable and then calling a cmd_excute helper. Saving runs the header insert or update first,
' then Insert_into_Table_Sub, which reports success through the Sub_Saved field. The caption of
' btn_Save decides the mode: the save caption inserts and any other caption updates. Clear_Textbox
' resets the form to insert mode and runs genarate_ID_Auto, so a fresh bill number is always
' ready.
Imports DevExpress.Utils
Public Class frm_Throw_away_ad
    ''' <summary>
    ''' Holds the next sequence number as text after the integer addition in genarate_ID_Auto.
    ''' </summary>
    Dim Maxid As String
    ''' <summary>
    ''' Set by Insert_into_Table_Sub and read by its callers, so a failed line insert stops the
    ''' success message and the form reset.
    ''' </summary>
    Dim Sub_Saved As Boolean
    Private Sub frm_Throw_away_ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Sql = "select Distinct Throw_remark from TB_Throw_away Order by Throw_remark ASC"
        ' Fills the remark editor with the remarks already used, without duplicates, so the user
        ' can pick an earlier one.
        cmd_excuteComboBoxAndListBox(Txt_Remark)
    End Sub

    Private Sub frm_Throw_away_ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The reset runs before the list form reloads, so the grid shows any bill that was just
        ' saved.
        Clear_Textbox()
        frm_Throw_away_lis.Get_Data_To_GridView1()
    End Sub
    Private Sub Txt_Thr_Bil_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Thr_Bil_ID.ButtonClick
        genarate_ID_Auto()
    End Sub

    Friend Sub genarate_ID_Auto()
        Try
            Sql = "select count(Throw_id) from TB_Throw_away"
            ' An empty table has no row to read, so the first bill skips the max lookup and takes
            ' sequence 0001.
            If cmd_excuteScalar() > 0 Then
                ' Takes the highest last-four-digit suffix across all bills, whatever their date,
                ' so the sequence carries on across days. Suffixes are zero-padded, so sorting
                ' them as text also sorts them by number.
                Sql = "select TOP(1) Right(Throw_id,4)as MaxID from TB_Throw_away Order by MaxID DESC"
                Dim dt As DataTable = cmd_excuteTeDataTable()
                ' The text suffix plus 1 is computed as a number. For example "0041" becomes 42,
                ' which is padded back to "0042", giving THR plus today's yyMMdd plus "-0042".
                Maxid = dt.Rows(0)("Maxid") + 1
                Txt_Thr_Bil_ID.Text = "THR" & Format(Today, "yyMMdd") & "-" & Maxid.ToString().PadLeft(4, "0"c)
            Else
                Txt_Thr_Bil_ID.Text = "THR" & Format(Today, "yyMMdd") & "-0001"
            End If
        Catch ex As Exception
            msg_confirm(" รันหมายเลขบิลผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    Private Sub Btn_Search_prd_Click(sender As Object, e As EventArgs) Handles Btn_Search_prd.Click
        With frm_Product_Select_Cut
            .btn_OK.Visible = True
            ' Loads the product grid only on the first open and keeps the earlier rows on later
            ' opens.
            If .DataGridView1.Rows.Count = 0 Then
                .Get_Data_To_GridView1()
            End If
            .DataGridView1.Columns(8).Visible = True
            .DataGridView1.Columns(9).Visible = True
            .PanelControl2_Bottom.Visible = True
            .Lbl_Title.Text = "เลือกรายการสินค้าตัดทิ้ง"
            .ShowDialog()
        End With
    End Sub

    Friend Sub Calcultor_Total()
        ' Column 5 holds the quantity and column 9 holds the line total, the same columns that
        ' Insert_into_Table_Sub reads as P_Qty and P_T_PriceS.
        Dim Sum_Total_Qty As Double = M_listview.Sum_Column_Currency(ListView1, 5)
        Dim Sum_Total_Quntity_price As Double = M_listview.Sum_Column_Currency(ListView1, 9)
        Txt_Total_Qty.Text = Sum_Total_Qty.ToString("#,##0.00")
        Txt_Total_Price.Text = Sum_Total_Quntity_price.ToString("#,##0.00")
    End Sub

    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If Txt_Thr_Bil_ID.Text = "" Then
            Txt_Thr_Bil_ID.Focus()
            msg_confirm("กรุณารันหมายเลขบิล !", "แจ้งเตือน")
            Exit Sub
        End If

        If ListView1.Items.Count = 0 Then
            msg_confirm("ยังไม่มีรายการสินค้า !", "แจ้งเตือน")
            Exit Sub
        End If
        If btn_Save.Text = "บันทึกข้อมูล" Then
            ' In insert mode the bill number is checked again, because another save may have taken
            ' it since it was generated.
            Sql = "select count (*) from TB_Throw_away where Throw_id='" & Replace(Txt_Thr_Bil_ID.Text, "'", "''") & "'"
            If cmd_excuteScalar() > 0 Then
                msg_confirm("รหัสซ้ำ คุณไม่สามารถเพิ่ม ID ซ้ำกันได้ ! " & vbCrLf & vbCrLf & " ( ระบบจะรันเลขบิลใหม่ ) ", "แจ้งเตือน")
                ' The bill gets a new number and the save goes on to the confirmation with that
                ' number, rather than stopping.
                genarate_ID_Auto()
            End If
            If confirm("คุณต้องการบันทึกข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            Insert_into()
        Else
            If confirm("คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            Update_Table()
        End If
    End Sub

    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor
        connect()
        Sql = "insert into TB_Throw_away (Throw_id,Throw_date,Throw_remark) values(@Throw_id,@Throw_date,@Throw_remark)"
        ' An empty connection-switch setting selects Cn and any other value selects Cn2. The same
        ' choice is repeated before every command in this form.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Throw_id", Txt_Thr_Bil_ID.Text)
        ' The header date comes from GetdateStart applied to the picker value, and the same value
        ' is used for the line dates.
        cmd.Parameters.AddWithValue("Throw_date", GetdateStart(DateTimePicker1.Value)).ToString()
        cmd.Parameters.AddWithValue("Throw_remark", Txt_Remark.Text)
        If cmd.ExecuteNonQuery() = 0 Then
            msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            Insert_into_Table_Sub()
            ' On a line failure the header row stays, and the form keeps its data so the user can
            ' try again.
            If Not Sub_Saved Then Exit Sub
            Clear_Textbox()
            msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
        End If
    End Sub

    Private Sub Insert_into_Table_Sub()
        ' Starts as False, so every early exit below counts as a failure.
        Sub_Saved = False
        Sql = "select count (*) from TB_In_Out_Sub where Bil_ID='" & Replace(Txt_Thr_Bil_ID.Text, "'", "''") & "'"
        ' Existing lines for this bill are deleted first and the list is then written in full,
        ' which lets Update_Table resend a changed list without duplicating lines.
        If cmd_excuteScalar() > 0 Then
            Try
                Sql = "delete from TB_In_Out_Sub where Bil_ID = '" & Replace(Txt_Thr_Bil_ID.Text, "'", "''") & "'"
                If cmd_excuteNonquery() = -1 Then
                    Exit Sub
                End If
            Catch ex As Exception
                msg_confirm("การบันทึกข้อมูลผิดพลาด ! " & ex.Message, "แจ้งเตือน")
                Exit Sub
            End Try
        End If
        Try
            For i As Integer = 0 To ListView1.Items.Count - 1
                Dim P_ID As String = ListView1.Items(i).SubItems(1).Text
                Sql = "select P_Type,P_Price from TB_Product Where P_ID='" & Replace(P_ID, "'", "''") & "'"
                Dim dt3 As DataTable = cmd_excuteTeDataTable()
                ' Only the product's type and catalogue price come from TB_Product, and row 0 is
                ' read directly. Quantity, location, lot and sale price come from the ListView
                ' row.
                Dim P_Type As String = dt3.Rows(0)("P_Type").ToString()
                Dim P_Qty As Double = ListView1.Items(i).SubItems(5).Text
                Dim P_Location As String = ListView1.Items(i).SubItems(3).Text
                Dim P_Storage As String = ListView1.Items(i).SubItems(4).Text
                Dim Lot_id As String = ListView1.Items(i).SubItems(7).Text
                Dim P_Price As Double = ListView1.Items(i).SubItems(8).Text
                Dim P_Quantity_Price As Double = ListView1.Items(i).SubItems(9).Text
                connect()
                Sql = "insert into TB_In_Out_Sub (Bil_ID,P_ID,P_Lotdate,P_dateEnd,P_Lotid,P_Location,P_Storage,P_Qtyin,P_Qtyout,P_Price,P_T_Price,P_Status,P_PriceS,P_T_PriceS) values(@Bil_ID,@P_ID,@P_Lotdate,@P_dateEnd,@P_Lotid,@P_Location,@P_Storage,@P_Qtyin,@P_Qtyout,@P_Price,@P_T_Price,@P_Status,@P_PriceS,@P_T_PriceS)"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New SqlClient.SqlCommand(Sql, Cn)
                Else
                    cmd = New SqlClient.SqlCommand(Sql, Cn2)
                End If
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("Bil_ID", Txt_Thr_Bil_ID.Text)
                cmd.Parameters.AddWithValue("P_ID", P_ID)
                cmd.Parameters.AddWithValue("P_Lotdate", GetdateStart(DateTimePicker1.Value)).ToString()
                cmd.Parameters.AddWithValue("P_dateEnd", GetdateStart(DateTimePicker1.Value)).ToString()
                cmd.Parameters.AddWithValue("P_Lotid", Lot_id)
                cmd.Parameters.AddWithValue("P_Location", P_Location)
                cmd.Parameters.AddWithValue("P_Storage", P_Storage)
                ' For the stock-kept type, P_Qtyin is 0 and the line only removes stock. For other
                ' types, P_Qtyin equals P_Qtyout, so the line nets to zero. For example, a
                ' quantity of 3 stores in 0 and out 3 in the first case, and in 3 and out 3 in the
                ' second.
                If P_Type = "เก็บสต็อก" Then
                    cmd.Parameters.AddWithValue("P_Qtyin", 0)
                Else
                    cmd.Parameters.AddWithValue("P_Qtyin", P_Qty)
                End If
                cmd.Parameters.AddWithValue("P_Qtyout", P_Qty)
                cmd.Parameters.AddWithValue("P_Price", CDbl(dt3.Rows(0)("P_Price")))
                ' The cost total is the catalogue price times the quantity. The P_PriceS pair
                ' holds the price and total shown in the list.
                cmd.Parameters.AddWithValue("P_T_Price", CDbl(dt3.Rows(0)("P_Price")) * P_Qty)
                cmd.Parameters.AddWithValue("P_Status", "ตัดทิ้ง")
                cmd.Parameters.AddWithValue("P_PriceS", P_Price)
                cmd.Parameters.AddWithValue("P_T_PriceS", P_Quantity_Price)
                If cmd.ExecuteNonQuery() = 0 Then
                    msg_confirm("ไม่สามารถบันทึกข้อมูลรายการได้ ! ", "แจ้งเตือน")
                    Exit Sub
                End If
            Next
            ' Reached only when every row inserted. Lines written before a failure stay in the
            ' table.
            Sub_Saved = True

        Catch ex As Exception
            msg_confirm("การบันทึกข้อมูลผิดพลาด ! " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    Private Sub Update_Table()
        Cursor.Current = Cursors.WaitCursor
        connect()
        Sql = "Update TB_Throw_away Set Throw_date=@Throw_date,Throw_remark=@Throw_remark Where Throw_id=@Throw_id"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Throw_id", Txt_Thr_Bil_ID.Text)
        cmd.Parameters.AddWithValue("Throw_date", GetdateStart(DateTimePicker1.Value)).ToString()
        cmd.Parameters.AddWithValue("Throw_remark", Txt_Remark.Text)
        If cmd.ExecuteNonQuery() = 0 Then
            msg_confirm("แก้ใขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            Insert_into_Table_Sub()
            ' In edit mode a success closes the form, which also fires FormClosing and its reset
            ' and grid refresh.
            If Not Sub_Saved Then Exit Sub
            msg_ok("แก้ใขข้อมูล สำเร็จ", "สำเร็จ")
            Clear_Textbox()
            Me.Close()
        End If
    End Sub

    Private Sub Btn_Delete_List_Click(sender As Object, e As EventArgs) Handles Btn_Delete_List.Click
        If ListView1.SelectedItems.Count > 0 Then
            ' The focused item is the one removed, and it is taken to be the selected row.
            Dim selecIndexListView As Integer = ListView1.FocusedItem.Index
            Dim ID As String = ListView1.Items(selecIndexListView).SubItems(1).Text
            If confirm("เอารายการ ( " & ListView1.Items(selecIndexListView).SubItems(1).Text & " " & ListView1.Items(selecIndexListView).SubItems(2).Text & " ) ออก " & vbCrLf & vbCrLf & "คุณต้องการดำเนินการใช่หรือไม่ !", "ยืนยัน") = MsgBoxResult.Yes Then
                ListView1.Items.Remove(ListView1.FocusedItem)
                Dim A As Integer
                ' Renumbers the first column from 1 upward so the row numbers stay in sequence
                ' after a removal.
                For A = 0 To ListView1.Items.Count - 1 Step 1
                    ListView1.Items(A).Text = A + 1.ToString()
                Next
                Calcultor_Total()
            End If
        End If
    End Sub

    Friend Sub Clear_Textbox()
        DateTimePicker1.Value = Today
        Txt_Thr_Bil_ID.Text = ""
        ListView1.Items.Clear()
        Txt_Remark.Text = ""
        ' Run after clearing the list, so both totals show 0.00.
        Calcultor_Total()
        ' Resets to insert mode after an edit, and the blue colour marks that mode.
        btn_Save.Text = "บันทึกข้อมูล"
        btn_Save.ForeColor = Drawing.Color.Blue
        genarate_ID_Auto()
    End Sub

End Class
