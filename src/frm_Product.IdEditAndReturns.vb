' Adds three things to the product form: a permission-gated product ID edit, an Enter-key search,
' and actions that set a serial number's status back to RECIVE or SALE. The first context menu
' enables the ID edit item based on the current user's Chk_5 account value. The edit handler
' passes the focused ListView1 row to the edit dialog. The third context menu reads the focused
' ListView3 row's status and enables one of two return buttons. Each button updates that serial
' through the shared Sql and cmd fields, then reruns Search_SN to refresh the list.
Imports System.Data.SqlClient
Imports System.ComponentModel


Partial Public Class frm_Product
    Inherits DevExpress.XtraEditors.XtraForm

#Region "CheckRowEdit"

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Apostrophes in the username are doubled so the value stays a valid N'...' literal.
        Sql = $"select Chk_5 from tb_User_Account where Username=N'{Frm_main.StatusLabel_Username.Text.Replace("'", "''")}'"
        ' The scalar is converted to Double, and only exactly 1 enables the item; 0 or any other
        ' value disables it.
        Dim chk As Double = cmd_excuteScalar()
        If chk = 1 Then
            ProductID_Edit.Enabled = True
        Else
            ProductID_Edit.Enabled = False
        End If
    End Sub
#End Region

#Region "แก้ไขรหัสสินค้า"

    Private Sub ProductID_Edit_Click(sender As Object, e As EventArgs) Handles ProductID_Edit.Click

        Cursor.Current = Cursors.WaitCursor
        Try
            ' When no row has focus, FocusedItem is Nothing and this throws. The Catch then shows
            ' the "select a product" message.
            Dim num As Integer = ListView1.FocusedItem.Index
            ' The old ID and the name come from the row's third and fourth columns.
            Dim prd_id_old As String = ListView1.Items(num).SubItems(2).Text
            Dim prd_name As String = ListView1.Items(num).SubItems(3).Text

            With frm_Product_Edit_Prd_ID
                .txt_Prd_ID_OLD.Text = prd_id_old
                .Txt_Prd_Name.Text = prd_name
                .txt_Prd_ID_New.Focus()
                .txt_Prd_ID_New.SelectAll()
                ' ShowDialog blocks until the edit dialog closes, so the cursor reset below runs
                ' only afterwards.
                .ShowDialog()
            End With

        Catch ex As Exception
            ' The cursor is reset here because Exit Sub skips the reset at the end of the method.
            Cursor.Current = Cursors.Default
            msg_error("กรุณาเลือก รายการสินค้า ! " & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try

        Cursor.Current = Cursors.Default
    End Sub

#End Region

#Region "ค้นหาตามเงื่อนไข"


    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Marking Enter as handled suppresses its default processing, and the search runs only
            ' on Enter.
            e.Handled = True
            Cursor.Current = Cursors.WaitCursor
            Search_Product()
            Cursor.Current = Cursors.Default
        End If
    End Sub

    Private Sub Combo_Status_SN_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_Status_SN.KeyPress
        ' Every keystroke is swallowed, so the combo value can only change by choosing from the
        ' list.
        e.Handled = True
    End Sub

#End Region

#Region "เพิ่มเงื่อนไขการเเสดง Reture สถานะ SALE RECIVE"
    Private Sub ContextMenuStrip3_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip3.Opening

        Try
            Dim num As Integer = ListView3.FocusedItem.Index
            Dim status As String = ListView3.Items(num).SubItems(4).Text

            ' A RECIVE row can only be returned to SALE. Any other status, SALE included, can only
            ' be returned to RECIVE.
            If status = "RECIVE" Then
                Btn_Return_to_Recive.Enabled = False
                Btn_Return_Sale.Enabled = True
            Else
                Btn_Return_to_Recive.Enabled = True
                Btn_Return_Sale.Enabled = False
            End If

        Catch ex As Exception
            msg_confirm(" กรุณาเลือกรายการ " & ex.Message, "แจ้งเตือน")
            ' Cancelling keeps the menu closed, so the return buttons cannot act on a missing row.
            e.Cancel = True
            Exit Sub
        End Try

    End Sub

    Private Sub Btn_Return_to_Recive_Click(sender As Object, e As EventArgs) Handles Btn_Return_to_Recive.Click
        Dim num As Integer = ListView3.FocusedItem.Index
        Dim prd_id As String = ListView3.Items(num).SubItems(1).Text
        Dim prd_sn As String = ListView3.Items(num).SubItems(3).Text
        If confirm(" คุณต้องการดำเนินการ RETURN SERIAL ( " & prd_sn & " ) เป็นสถานะเป็น RECIVE ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub

        ' Every row whose Prd_SN equals the selected serial is updated.
        Sql = "Update tb_Product_Serieal Set Prd_SN_Status=@Prd_SN_Status where Prd_SN=@Prd_SN"

        ' An empty setting selects Cn; any other value selects Cn2.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Prd_SN_Status", "RECIVE")
        cmd.Parameters.AddWithValue("Prd_SN", prd_sn)

        ' ExecuteNonQuery returns the affected row count, and 0 means no serial matched.
        If cmd.ExecuteNonQuery() = 0 Then
            msg_error("คืนสถานะไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        Else
            msg_ok("คืนสถานะเป็น RECIVE สำเร็จ ", "สำเร็จ")
            Search_SN()
        End If
    End Sub

    ''' <summary>
    ''' Works the same as the RECIVE handler but writes SALE.
    ''' </summary>
    Private Sub Btn_Return_Sale_Click(sender As Object, e As EventArgs) Handles Btn_Return_Sale.Click
        Dim num As Integer = ListView3.FocusedItem.Index
        Dim prd_id As String = ListView3.Items(num).SubItems(1).Text
        Dim prd_sn As String = ListView3.Items(num).SubItems(3).Text
        If confirm(" คุณต้องการดำเนินการ RETURN SERIAL ( " & prd_sn & " ) เป็นสถานะเป็น SALE ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub

        Sql = "Update tb_Product_Serieal Set Prd_SN_Status=@Prd_SN_Status where Prd_SN=@Prd_SN"

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Prd_SN_Status", "SALE")
        cmd.Parameters.AddWithValue("Prd_SN", prd_sn)

        If cmd.ExecuteNonQuery() = 0 Then
            msg_error("คืนสถานะไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        Else
            msg_ok("คืนสถานะเป็น SALE สำเร็จ ", "สำเร็จ")
            Search_SN()
        End If
    End Sub

#End Region

End Class
