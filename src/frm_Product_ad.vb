' Lets the user add a product row to TB_Product or edit one, depending on the save button's
' caption. Pressing Enter moves focus from field to field toward the save button. btn_Save_Click
' checks the fields, then calls Insert_into or Update_Table. Each query is first put in the shared
' Sql variable, then the helper that runs it is called. Clear_Textbox puts the form back in add
' mode: it blanks the fields, reloads the group, unit and brand lists and fetches the next product
' ID.
Imports System.Data.SqlClient

Public Class frm_Product_ad

    Private Sub frm_Product_ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Me.WindowState = FormWindowState.Normal
        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub

    Private Sub frm_Product_ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Clear_Textbox()
    End Sub

    Private Sub frm_Product_ad_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
    End Sub

    Private Sub Txt_Prd_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Prd_ID.KeyPress
        ' Chr(13) is Enter; setting Handled stops the ID box from processing the key itself before
        ' focus moves to the name field.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Prd_Name.Focus()
            Txt_Prd_Name.SelectAll()
        End If
    End Sub

    Private Sub Txt_Prd_Name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Prd_Name.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Prd_Detail.Focus()
            Txt_Prd_Detail.SelectAll()
        End If
    End Sub

    Private Sub Txt_Prd_Detail_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Prd_Detail.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Prd_GroupName.Focus()
            Txt_Prd_GroupName.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' The group and unit fields catch Enter on KeyDown with Keys.Enter rather than KeyPress with
    ''' Chr(13), so focus still moves on to the unit and then the brand field.
    ''' </summary>
    Private Sub Txt_Prd_GroupName_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Prd_GroupName.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Txt_Prd_Unit.Focus()
            Txt_Prd_Unit.SelectAll()
        End If
    End Sub

    Private Sub Txt_Prd_Unit_KeyDown(sender As Object, e As KeyEventArgs) Handles Txt_Prd_Unit.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            Txt_Prd_Bran.Focus()
            Txt_Prd_Bran.SelectAll()
        End If
    End Sub

    Private Sub Txt_Prd_Qty_Min_KeyPress(sender As Object, e As KeyPressEventArgs)
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Prd_Price_Cos.Focus()
            Txt_Prd_Price_Cos.SelectAll()
        End If
    End Sub

    Private Sub Txt_Prd_Price_Cos_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Prd_Price_Cos.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Prd_Price_Sale.Focus()
            Txt_Prd_Price_Sale.SelectAll()
        End If
    End Sub

    Private Sub Txt_Prd_Price_Sale_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Prd_Price_Sale.KeyPress
        ' This is the last step of the Enter chain, so there is no SelectAll here: the target is a
        ' button, not a text field.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            btn_Save.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The ID box's editor button generates a new ID and overwrites whatever ID was typed.
    ''' </summary>
    Private Sub Txt_Prd_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Prd_ID.ButtonClick
        genarate_ID_Auto()
    End Sub

    ''' <summary>
    ''' If the table has any rows, the new ID is the highest Line_ID plus one; an empty table starts
    ''' at 1. The code fills both Txt_Line_ID and the display ID, which is "P" followed by that
    ''' number padded to four digits.
    ''' </summary>
    Friend Sub genarate_ID_Auto()
        Try
            Sql = "select count(P_ID) from TB_Product"
            If cmd_excuteScalar() > 0 Then
                'หารายการล่าสุด
                Sql = "select TOP(1) Line_ID from TB_Product Order by Line_ID DESC"
                Dim dt As DataTable = cmd_excuteTeDataTable()
                ' For example, a highest Line_ID of 41 gives 42, shown as P0042. From 10000 upward
                ' PadLeft adds nothing, so 12345 becomes P12345.
                Dim gtID As Integer = dt.Rows(0)("Line_ID") + 1
                Txt_Line_ID.Text = gtID
                Txt_Prd_ID.Text = "P" & gtID.ToString.PadLeft(4, "0")
            Else
                Txt_Line_ID.Text = "1"
                Txt_Prd_ID.Text = "P" & "0001"
            End If
        Catch ex As Exception
            ' On any failure the user only sees the message, and both ID boxes keep their previous
            ' text.
            msg_confirm("ไม่สามารถเชื่อมต่อฐานข้อมูล รันหมายเลขบิลผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        Clear_Textbox()
    End Sub

    Private Sub Clear_Textbox()
        Txt_Prd_ID.Text = ""
        Txt_Prd_Name.Text = ""
        Txt_Prd_Detail.Text = ""
        Txt_Prd_GroupName.Text = ""
        Txt_Prd_Unit.Text = ""
        Txt_Prd_Bran.Text = ""
        ' These are the add-mode defaults. The three price boxes start at 0.00 so that they pass
        ' the IsNumeric checks in btn_Save_Click.
        Txt_Prd_ON_OFF.Text = "เปิดใช้งาน"
        Txt_Prd_Price_Cos.Text = "0.00"
        Txt_Prd_Price_Cos_max.Text = "0.00"
        Txt_Prd_Price_Sale.Text = "0.00"

        Reset_Combobox()
        ' Each reset happens from the Reset button, on form closing, and after a successful insert
        ' or update. Each one runs the three list queries plus up to two ID queries.
        genarate_ID_Auto()

        '------------สำหรับ ปุ่มแก้ไขสีแดง
        btn_Save.Text = "บันทึกข้อมูล"
        btn_Save.ForeColor = Color.Blue
    End Sub

    Friend Sub Reset_Combobox()
        Cursor.Current = Cursors.WaitCursor
        ' Each suggestion list holds at most 500 distinct existing values, sorted alphabetically,
        ' so the user can pick a value already in use.
        Sql = "select Distinct TOP(500) P_GrName from TB_Product Order by P_GrName ASC"
        cmd_excuteComboBoxAndListBox(Txt_Prd_GroupName)

        Sql = "select Distinct TOP(500) P_Unit from TB_Product Order by P_Unit ASC"
        cmd_excuteComboBoxAndListBox(Txt_Prd_Unit)

        Sql = "select Distinct TOP(500) P_Bran from TB_Product Order by P_Bran ASC"
        cmd_excuteComboBoxAndListBox(Txt_Prd_Bran)
    End Sub

    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        ' Checks run in this order and stop at the first failure, putting focus on the field that
        ' failed. Detail is the only required-looking field that is never checked.
        If Txt_Prd_ID.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ID !", "แจ้งเตือน")
            Txt_Prd_ID.Focus()
            Exit Sub
        ElseIf Txt_Prd_Name.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ชื่อสินค้า !", "แจ้งเตือน")
            Txt_Prd_Name.Focus()
            Exit Sub
        ElseIf Txt_Prd_GroupName.Text = "" Then
            msg_confirm("กรุณา ใส่ข้อมูล ชื่อกลุ่มสินค้า !", "แจ้งเตือน")
            Txt_Prd_GroupName.Focus()
            Exit Sub
        ElseIf Txt_Prd_Unit.Text = "" Then
            msg_confirm("กรุณา ระบุหน่วยนับ !", "แจ้งเตือน")
            Txt_Prd_Unit.Focus()
            Exit Sub
        ElseIf Txt_Prd_Bran.Text = "" Then
            msg_confirm("กรุณา ระบุยี่ห้อ !", "แจ้งเตือน")
            Txt_Prd_Bran.Focus()
            Exit Sub
        ElseIf Not IsNumeric(Txt_Prd_Price_Cos.Text) Then
            msg_confirm("กรุณา ใส่ราคาต้นทุนสินค้า !", "แจ้งเตือน")
            Txt_Prd_Price_Cos.Focus()
            Exit Sub
        ElseIf Not IsNumeric(Txt_Prd_Price_Cos_max.Text) Then
            msg_confirm("กรุณา ใส่ราคาต้นทุนสินค้าสูงสุด !", "แจ้งเตือน")
            Txt_Prd_Price_Cos_max.Focus()
            Exit Sub
        ElseIf Not IsNumeric(Txt_Prd_Price_Sale.Text) Then
            msg_confirm("กรุณา ใส่ราคาค่าแรงงาน !", "แจ้งเตือน")
            Txt_Prd_Price_Sale.Focus()
            Exit Sub
        End If

        ' The mode comes from the button caption. Clear_Textbox sets the add caption; any caption
        ' other than the two compared here makes the click do nothing after validation.
        If btn_Save.Text = "บันทึกข้อมูล" Then    'จะเพิ่มข้อมูลใหม่

            'เพิ่มรายการใหม่เนื่องจาก ยังไม่มี ชื่อตัวนี้ในฐานข้อมูล 
            Sql = "select count (*) from TB_Product where P_ID='" & Replace(Txt_Prd_ID.Text, "'", "''") & "'"
            'ถ้ามีให้เตือนห้ามบันทึก
            If cmd_excuteScalar() > 0 Then
                msg_confirm("รหัสซ้ำ คุณไม่สามารถเพิ่ม ID ซ้ำกันได้ !", "แจ้งเตือน")
                Txt_Prd_ID.Focus()
                Txt_Prd_ID.SelectAll()
            Else
                If confirm("คุณต้องการเพิ่มข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

                'ยังไม่เจอซ้ำให้เพิ่ม
                Insert_into()
            End If

        ElseIf btn_Save.Text = "แก้ไขข้อมูล" Then    'แก้ไข
            If confirm("คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

            Update_Table()

        End If


    End Sub

    Private Sub Insert_into()
        connect()
        Sql = "insert into TB_Product (Line_ID,P_ID,P_Name,P_Detail,P_GrName,P_Unit,P_Bran,P_ON_OFF,P_Qty,P_Qty_Min,P_Price,P_Price_max,P_Type,P_PriceS) values" &
            "(@Line_ID,@P_ID,@P_Name,@P_Detail,@P_GrName,@P_Unit,@P_Bran,@P_ON_OFF,@P_Qty,@P_Qty_Min,@P_Price,@P_Price_max,@P_Type,@P_PriceS)"
        ' An empty connection setting means the command runs on Cn; any other value means it runs
        ' on Cn2. Update_Table makes the same choice.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()

        ' Line_ID comes from the hidden box filled by genarate_ID_Auto, not from the typed P_ID,
        ' so the two can differ if the user edits the ID by hand.
        cmd.Parameters.AddWithValue("Line_ID", Txt_Line_ID.Text)
        cmd.Parameters.AddWithValue("P_ID", Txt_Prd_ID.Text)
        cmd.Parameters.AddWithValue("P_Name", Txt_Prd_Name.Text)
        cmd.Parameters.AddWithValue("P_Detail", Txt_Prd_Detail.Text)
        cmd.Parameters.AddWithValue("P_GrName", Txt_Prd_GroupName.Text)
        cmd.Parameters.AddWithValue("P_Unit", Txt_Prd_Unit.Text)
        cmd.Parameters.AddWithValue("P_Bran", Txt_Prd_Bran.Text)
        cmd.Parameters.AddWithValue("P_ON_OFF", Txt_Prd_ON_OFF.Text)
        ' A new product always starts with zero stock and a zero minimum quantity.
        cmd.Parameters.AddWithValue("P_Qty", 0)
        cmd.Parameters.AddWithValue("P_Qty_Min", 0)
        cmd.Parameters.AddWithValue("P_Price", CDbl(Txt_Prd_Price_Cos.Text))
        cmd.Parameters.AddWithValue("P_Price_max", CDbl(Txt_Prd_Price_Cos_max.Text))
        cmd.Parameters.AddWithValue("P_Type", Txt_Prd_Type.Text)
        cmd.Parameters.AddWithValue("P_PriceS", CDbl(Txt_Prd_Price_Sale.Text))

        ' When no row is affected the form is not cleared, so the user can try again with the same
        ' input.
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("เพิ่มข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            ' The selection form's grid is reloaded only if that form is open, so it shows the new
            ' product.
            If frm_Home_cost_select_prd.Visible = True Then
                frm_Home_cost_select_prd.Get_datagridview()
            End If
            msg_ok("เพิ่มข้อมูล สำเร็จ", "สำเร็จ")
            Clear_Textbox()
        End If

    End Sub

    Private Sub Update_Table()
        ' The row to change is found by P_ID alone, and Line_ID is not written. If no product has
        ' the ID shown, the update affects zero rows.
        connect()
        ' Every update leaves P_Qty, P_Qty_Min and P_Pic as they were stored.
        Sql = "Update TB_Product Set P_Name=@P_Name,P_Detail=@P_Detail,P_GrName=@P_GrName,P_Unit=@P_Unit,P_Bran=@P_Bran,P_ON_OFF=@P_ON_OFF,P_Price=@P_Price," &
            "P_Price_max=@P_Price_max,P_Type=@P_Type,P_PriceS=@P_PriceS Where P_ID=@P_ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()

        cmd.Parameters.AddWithValue("P_ID", Txt_Prd_ID.Text)
        cmd.Parameters.AddWithValue("P_Name", Txt_Prd_Name.Text)
        cmd.Parameters.AddWithValue("P_Detail", Txt_Prd_Detail.Text)
        cmd.Parameters.AddWithValue("P_GrName", Txt_Prd_GroupName.Text)
        cmd.Parameters.AddWithValue("P_Unit", Txt_Prd_Unit.Text)
        cmd.Parameters.AddWithValue("P_Bran", Txt_Prd_Bran.Text)
        cmd.Parameters.AddWithValue("P_ON_OFF", Txt_Prd_ON_OFF.Text)
        cmd.Parameters.AddWithValue("P_Price", CDbl(Txt_Prd_Price_Cos.Text))
        cmd.Parameters.AddWithValue("P_Price_max", CDbl(Txt_Prd_Price_Cos_max.Text))
        cmd.Parameters.AddWithValue("P_Type", Txt_Prd_Type.Text)
        cmd.Parameters.AddWithValue("P_PriceS", CDbl(Txt_Prd_Price_Sale.Text))

        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("เพิ่มข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            ' The product list is refreshed only when it is visible. Unlike after an insert, the
            ' form then closes itself.
            If frm_Product_List.Visible = True Then
                frm_Product_List.Get_Data_To_GridView1()
            End If

            msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
            Clear_Textbox()
            Me.Close()
        End If

    End Sub

    Private Sub btn_edit_groupName_Click(sender As Object, e As EventArgs) Handles btn_edit_groupName.Click
        ' Both combos of the group-rename dialog are cleared on every open, so the shared dialog
        ' instance never shows earlier input. ShowDialog blocks until the dialog is closed.
        With frm_Group_ieditName
            .Combo_GroupName_Old.Text = ""
            .Combo_GroupName_New.Text = ""
            .ShowDialog()
        End With
    End Sub

End Class
