' A Windows Forms dialog for adding or editing a dealer record in the tb_Dealer table. Saving
' checks the required fields, rejects a DL_ID that already exists, asks for confirmation and then
' inserts the record. Updating skips the duplicate check and rewrites the row whose DL_ID matches.
' Both paths share the shared Sql and cmd variables, pick Cn or Cn2 from a setting, and on success
' refresh frm_Dealer's list.
Imports System.Data.SqlClient
Public Class frm_New_Dealer
    Private Sub frm_New_Dealer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub
    ''' <summary>
    ''' The insert names no columns, so the nine values must follow tb_Dealer's column order
    ''' exactly.
    ''' </summary>
    Private Sub Insert_into_Dealer()
        connect()
        Sql = "insert into tb_Dealer values(@DL_Date,@DL_ID,@DL_Name,@DL_Address,@DL_Address2,@DL_Phone,@DL_Email,@DL_Tax_ID,@DL_Vat)"
        ' An empty Swicht_ConnectionString_Control setting selects Cn; any other value selects
        ' Cn2.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        ' The date is stored as unpadded day/month/year text, so the fifth of March is written as
        ' 5/3 followed by the year.
        cmd.Parameters.AddWithValue("DL_Date", Date.Now.Day & "/" & Date.Now.Month & "/" & Date.Now.Year)
        cmd.Parameters.AddWithValue("DL_ID", txt_DL_ID.Text)
        cmd.Parameters.AddWithValue("DL_Name", txt_DL_Name.Text)
        cmd.Parameters.AddWithValue("DL_Address", txt_DL_Address.Text)
        cmd.Parameters.AddWithValue("DL_Address2", txt_DL_Address2.Text)
        cmd.Parameters.AddWithValue("DL_Phone", txt_DL_Phone.Text)
        cmd.Parameters.AddWithValue("DL_Email", txt_DL_Email.Text)
        cmd.Parameters.AddWithValue("DL_Tax_ID", txt_DL_Tax_ID.Text)
        cmd.Parameters.AddWithValue("DL_Vat", 3)

        ' A result of zero means no row was written. On success the form clears, a fresh ID is
        ' proposed and the form stays open for the next entry.
        If cmd.ExecuteNonQuery = 0 Then
            msg_error("เพิ่มข้อมูลลูกค้า ไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        Else
            msg_ok("เพิ่มข้อมูลลูกค้า สำเร็จ", "สำเร็จ")
            Claer_Textbox()
            genarate_CustomerID()
            txt_DL_Name.Focus()
            frm_Dealer.Reset_Search_Listview()
        End If

    End Sub
    Private Sub Claer_Textbox()
        txt_DL_ID.Text = ""
        txt_DL_Name.Text = ""
        txt_DL_Address.Text = ""
        txt_DL_Address2.Text = ""
        txt_DL_Phone.Text = ""
        txt_DL_Email.Text = ""
        txt_DL_Tax_ID.Text = ""
    End Sub
    ''' <summary>
    ''' Proposes the next ID from the largest LineID. Sql is assigned before cmd_excuteScalar is
    ''' called.
    ''' </summary>
    Friend Sub genarate_CustomerID()
        Sql = "select max(LineID) from tb_Dealer"
        Try
            Dim tid As Integer = cmd_excuteScalar() + 1
            ' Because + binds tighter than &, the year and 543 are added as numbers first. With a
            ' max LineID of 41 the ID ends in "-042". PadLeft only fills up to three digits, so
            ' 1000 stays "1000".
            txt_DL_ID.Text = "DL-" & Date.Now.Year + 543 & "-" & tid.ToString.PadLeft(3, "0")
        Catch ex As Exception
            ' Any exception from the lookup or the addition falls back to sequence 001.
            txt_DL_ID.Text = "DL-" & Date.Now.Year + 543 & "-" & "001"
        End Try
    End Sub
    Private Sub txt_DL_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_DL_ID.ButtonClick
        PlaySoundEffect_Click()
        genarate_CustomerID()
    End Sub
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        PlaySoundEffect_Click()
        ' Only ID, Name and Address are required. The other fields may be saved empty.
        If txt_DL_ID.Text = "" Then
            msg_error("กรุณา ใส่ข้อมูล DL_ID !", "ผิดพลาด")
            txt_DL_ID.Focus()
            Exit Sub

        ElseIf txt_DL_Name.Text = "" Then
            msg_error("กรุณา ใส่ข้อมูล Name !", "ผิดพลาด")
            txt_DL_Name.Focus()
            Exit Sub
        ElseIf txt_DL_Address.Text = "" Then
            msg_error("กรุณา ใส่ข้อมูล Address !", "ผิดพลาด")
            txt_DL_Address.Focus()
            Exit Sub

        End If

        connect()
        Sql = "select count (*) from tb_Dealer where DL_ID=@DL_ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("DL_ID", txt_DL_ID.Text)
        ' The duplicate check runs before the confirmation, so the user is never asked to confirm
        ' a save that would repeat an ID.
        If cmd.ExecuteScalar() > 0 Then
            msg_error("รหัสลูกค้านี้มีอยู่แล้ว คุณไม่สามารถเพิ่ม DealerID ซ้ำกันได้ !", "ผิดพลาด")
            txt_DL_ID.Select()
            Exit Sub
        End If
        If confirm("คุณต้องการเพิ่มข้อมูล Dealer ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
            Exit Sub
        End If
        Insert_into_Dealer()
    End Sub

    ''' <summary>
    ''' Enter moves focus down the chain ID, Name, Address, Address2, Phone, Email, Tax ID. Setting
    ''' Handled stops the key from reaching the textbox. Tax ID has no handler, so the chain ends
    ''' there.
    ''' </summary>
    Private Sub txt_DL_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_DL_ID.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            txt_DL_Name.Focus()
        End If
    End Sub

    Private Sub txt_DL_Name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_DL_Name.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            txt_DL_Address.Focus()
        End If
    End Sub

    Private Sub txt_DL_Address_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_DL_Address.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            txt_DL_Address2.Focus()
        End If
    End Sub

    Private Sub txt_DL_Address2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_DL_Address2.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            txt_DL_Phone.Focus()
        End If
    End Sub

    Private Sub txt_DL_Phone_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_DL_Phone.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            txt_DL_Email.Focus()
        End If
    End Sub

    Private Sub txt_DL_Email_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_DL_Email.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            txt_DL_Tax_ID.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Update runs the same required-field checks as Save but has no duplicate check, because it
    ''' must target an existing DL_ID.
    ''' </summary>
    Private Sub btn_Update_Click(sender As Object, e As EventArgs) Handles btn_Update.Click
        PlaySoundEffect_Click()
        If txt_DL_ID.Text = "" Then
            msg_error("กรุณา ใส่ข้อมูล DL_ID !", "ผิดพลาด")
            txt_DL_ID.Focus()
            Exit Sub

        ElseIf txt_DL_Name.Text = "" Then
            msg_error("กรุณา ใส่ข้อมูล Name !", "ผิดพลาด")
            txt_DL_Name.Focus()
            Exit Sub
        ElseIf txt_DL_Address.Text = "" Then
            msg_error("กรุณา ใส่ข้อมูล Address !", "ผิดพลาด")
            txt_DL_Address.Focus()
            Exit Sub

        End If

        If confirm("คุณต้องการแก้ไขข้อมูล Dealer ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
            Exit Sub
        End If
        Update_Dealer()
    End Sub
    Private Sub Update_Dealer()
        connect()
        ' The row is found by DL_ID, and DL_Date is not touched. If the ID is edited to one that
        ' does not exist, no row matches and the error message is shown.
        Sql = "update tb_Dealer Set DL_Name=@Name, DL_Address=@Address,DL_Address2=@Address2, DL_Phone=@Phone, DL_Email=@Email, DL_Tax_ID=@Tax_ID,DL_Vat=@DL_Vat where DL_ID=@DL_ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Name", txt_DL_Name.Text)
        cmd.Parameters.AddWithValue("Address", txt_DL_Address.Text)
        cmd.Parameters.AddWithValue("Address2", txt_DL_Address2.Text)
        cmd.Parameters.AddWithValue("Phone", txt_DL_Phone.Text)
        cmd.Parameters.AddWithValue("Email", txt_DL_Email.Text)
        cmd.Parameters.AddWithValue("Tax_ID", txt_DL_Tax_ID.Text)
        cmd.Parameters.AddWithValue("DL_Vat", 3)
        cmd.Parameters.AddWithValue("DL_ID", txt_DL_ID.Text)
        If cmd.ExecuteNonQuery = 0 Then
            msg_error("แก้ไขข้อมูล ไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        Else
            msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
            Claer_Textbox()
            ' Closing raises FormClosing, which clears the textboxes again, before the dealer list
            ' is refreshed.
            Me.Close()
            frm_Dealer.Reset_Search_Listview()
        End If
    End Sub
    Private Sub frm_New_Dealer_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Claer_Textbox()
        ' Makes Save visible again, so the next time the form opens it starts with the button
        ' shown.
        btn_Save.Visible = True
    End Sub

End Class
