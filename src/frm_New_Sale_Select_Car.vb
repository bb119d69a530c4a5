''' <summary>
''' Lets the user search customer-and-car pairs, pick one, and copy its details into either
''' frm_New_Sale or frm_Make_an_appointment, then closes. The status and brand combos, the search
''' box and the search button all lead to Searcth_Car_Listview, which rebuilds the ListView from a
''' joined query. A double-click or Enter calls Select_Datacar, which reads Lbl_TO_Form_Name to
''' choose the target form and re-queries by VIN. Every query goes through the shared M_cn helper,
''' so M_cn.Sql is always assigned right before the call that runs it. Buttons also open the
''' new-customer and new-car dialogs with their lists prepared.
''' </summary>
Public Class frm_New_Sale_Select_Car
    ''' <summary>
    ''' Both combos get their distinct values from tb_Car, plus an extra "ทั้งหมด" item that the
    ''' search treats as "no filter".
    ''' </summary>
    Private Sub frm_New_Sale_Select_Car_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            '** เพิ่มสถานะรถ**
            M_cn.Sql = "select Distinct Car_Status from tb_Car"
            M_cn.cmd_excuteComboBoxAndListBox(Txt_Status)
            Txt_Status.Items.Add("ทั้งหมด")
            ' Setting Text to a value in the list selects it, which can raise SelectedIndexChanged
            ' and run a search during load.
            Txt_Status.Text = "เปิดใช้งาน"

            '** เพิ่มยี้ห้อรถ**
            M_cn.Sql = "select Distinct Car_Bran from tb_Car"
            M_cn.cmd_excuteComboBoxAndListBox(Txt_Bran)
            Txt_Bran.Items.Add("ทั้งหมด")
            Txt_Bran.Text = "ทั้งหมด"

        Catch ex As Exception
            ' A failure in the status query lands here, so the brand combo is then never filled.
            M_cn.msg_confirm("ข้อมูลรถ.." & "ผิดพลาด" & ex.Message, "แจ้งเตือน")
        End Try


    End Sub

    ''' <summary>
    ''' Any change of status re-runs the search with the current text and brand.
    ''' </summary>
    Private Sub Txt_Status_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Status.SelectedIndexChanged
        Searcth_Car_Listview()
    End Sub
    Private Sub Txt_Bran_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Bran.SelectedIndexChanged
        Searcth_Car_Listview()
    End Sub
    ''' <summary>
    ''' Builds the WHERE clause from three parts: a status filter, a brand filter and a free-text
    ''' block. The result is capped at 100 rows.
    ''' </summary>
    Friend Sub Searcth_Car_Listview()

        ' Doubling single quotes keeps the typed text inside the SQL string literals.
        Dim Searchdata As String = txt_Search.Text.Trim().Replace("'", "''")

        Dim Status As String = Txt_Status.Text
        Dim Branc As String = Txt_Bran.Text

        ' สร้างเงื่อนไขเพิ่มเติมสำหรับสถานะและยี่ห้อรถ
        Dim addConditions As String = ""

        ' Each filter is added only when its combo is not on "ทั้งหมด". For example, status X with
        ' brand on "ทั้งหมด" gives " AND tb_Car.Car_Status = 'X'".
        If Status <> "ทั้งหมด" Then
            addConditions &= $" AND tb_Car.Car_Status = '{Status.Replace("'", "''")}'"
        End If
        If Branc <> "ทั้งหมด" Then
            addConditions &= $" AND tb_Car.Car_Bran = '{Branc.Replace("'", "''")}'"
        End If

        ' สร้างส่วนของเงื่อนไข Search
        Dim searchCondition As String = "
    (
        tb_Customer.Cus_ID LIKE '%{0}%'
        OR tb_Customer.Cus_Name_Last LIKE '%{0}%'
        OR tb_Customer.Cus_Phone LIKE '%{0}%'
        OR tb_Car.Car_Vin LIKE '%{0}%'
        OR tb_Car.Car_EngNo LIKE '%{0}%'
        OR tb_Car.Car_RegNo LIKE '%{0}%'
        OR tb_Car.Car_Model LIKE '%{0}%'
        OR tb_Car.Cus_Name LIKE '%{0}%'
    )
"

        ' เลือกตาราง
        Dim sqlSearch As String
        ' WHERE 1=1 lets the filter fragment in {1} start with AND even when it is empty. {0} does
        ' not appear in this template.
        sqlSearch = "
    SELECT TOP(100) *
    FROM tb_Customer
    INNER JOIN tb_Car ON tb_Customer.Cus_ID = tb_Car.Cus_ID
    WHERE 1=1
    {1}
    AND {2}
    ORDER BY tb_Car.Car_Bran, tb_Car.Car_RegNo, tb_Car.Cus_Name ASC
"

        ' The inner Format puts the search text into every LIKE in the search block. An empty
        ' search gives LIKE '%%', which matches any non-null value, so only the combos narrow the
        ' list.
        M_cn.Sql = String.Format(sqlSearch, Searchdata, addConditions, String.Format(searchCondition, Searchdata))
        Dim cmd_Search As DataTable = M_cn.cmd_excuteTeDataTable()

        ' The list is cleared first, so the running numbers start again at 1.
        ListView1.Items.Clear()

        For i As Integer = 0 To cmd_Search.Rows.Count - 1
            ' This array holds ten column values, indexes 0 to 9; index 4 holds Car_Vin, and the
            ' selection code reads it back.
            Dim row() As String = New String(9) {}
            ' The row number is the list's current count plus one, so the first row is 1.
            row(0) = CStr(ListView1.Items.Count + 1)
            row(1) = cmd_Search.Rows(i)("Cus_ID")
            row(2) = cmd_Search.Rows(i)("Cus_Name_Last")
            row(3) = cmd_Search.Rows(i)("Cus_Phone")
            row(4) = cmd_Search.Rows(i)("Car_Vin")
            row(5) = cmd_Search.Rows(i)("Car_EngNo")
            row(6) = cmd_Search.Rows(i)("Car_RegNo")
            row(7) = cmd_Search.Rows(i)("Car_Model")
            row(8) = cmd_Search.Rows(i)("Car_Color")
            row(9) = cmd_Search.Rows(i)("Car_Color")

            Dim lvi As New ListViewItem(row)
            ListView1.Items.Add(lvi)
        Next

        ' Rows are striped in pairs. With an odd count, the last row keeps its default colour; for
        ' example, with 5 rows only rows 0 to 3 are coloured.
        For i As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(i).BackColor = Color.White
            ListView1.Items(i + 1).BackColor = Color.LightYellow
        Next
    End Sub

    Private Sub CheckButton2_Click(sender As Object, e As EventArgs) Handles CheckButton2.Click
        M_gn.PlaySoundEffect_Click()
        ' Clearing the text before searching reloads the list with only the status and brand
        ' filters.
        txt_Search.Text = ""
        Searcth_Car_Listview()
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        M_gn.PlaySoundEffect_Click()
        Cursor.Current = Cursors.WaitCursor
        Select_Datacar()
    End Sub

    ''' <summary>
    ''' Any Lbl_TO_Form_Name value other than the two known form names shows an error and leaves
    ''' this form open.
    ''' </summary>
    Private Sub Select_Datacar()
        Dim selectedFormName As String = Lbl_TO_Form_Name.Text

        If selectedFormName = "frm_New_Sale" Then
            GetData_totexbox()
        ElseIf selectedFormName = "frm_Make_an_appointment" Then
            GetData_totexbox_To_frm_Make_appointment()
        Else
            M_cn.msg_error("การเลือกข้อมูลผิดพลาด ! ", "ผิดพลาด")
        End If
    End Sub
    Private Sub GetData_totexbox()
        Cursor.Current = Cursors.WaitCursor

        ' These calls run before the Try, so frm_New_Sale gets a new ID and focus even if the
        ' lookup below fails.
        frm_New_Sale.txt_Scan_Barcode.Focus()
        frm_New_Sale.genarate_ID_Auto()

        Try
            Dim cur_index As Integer
            ' FocusedItem is Nothing when no row has focus; the resulting exception is caught
            ' below and shown as "please select a customer".
            cur_index = ListView1.FocusedItem.Index

            Dim A As String = Nothing

            A = ListView1.Items(cur_index).SubItems(4).Text

            ' The row is fetched again by the VIN from subitem 4. Rows(0) takes the first match,
            ' and an empty result throws into the Catch.
            M_cn.Sql = "select * from tb_Customer INNER JOIN tb_Car ON tb_Customer.Cus_ID = tb_Car.Cus_ID where tb_Car.Car_Vin='" & A.Replace("'", "''") & "'"
            Dim cmd As DataTable = M_cn.cmd_excuteTeDataTable()

            With frm_New_Sale
                .txt_Cus_ID.Text = cmd.Rows(0).Item("Cus_ID").ToString
                .txt_Cus_Name.Text = cmd.Rows(0).Item("Cus_Name_Last").ToString

                .Lbl_Cus_id.Text = cmd.Rows(0).Item("Cus_ID").ToString
                .Lbl_Cus_Name.Text = cmd.Rows(0).Item("Cus_Name_Last").ToString
                .Lbl_Cus_Address.Text = cmd.Rows(0).Item("Cus_Address").ToString
                .Lbl_Cus_Address2.Text = cmd.Rows(0).Item("Cus_Address2").ToString
                .Lbl_Cus_Phone.Text = cmd.Rows(0).Item("Cus_Phone").ToString
                .Lbl_Cus_Email.Text = cmd.Rows(0).Item("Cus_Email").ToString
                .Lbl_Taxinvoice.Text = cmd.Rows(0).Item("Cus_Tax_ID").ToString
                .txt_Scan_Barcode.Focus()

                ' Call_Mouney_Chang runs only after all customer labels are filled.
                .Call_Mouney_Chang()


            End With

        Catch ex As Exception
            M_cn.msg_error("กรุณาเลือก ข้อมูลลูกค้า ! " & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try

        txt_Search.Focus()
        txt_Search.SelectAll()

        frm_New_Sale.txt_Scan_Barcode.Focus()
        ' Closing happens only on success; on error, Exit Sub keeps the picker open.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Works like GetData_totexbox but fills the appointment form with car fields as well, and
    ''' calls Auto_ID after the fields are set.
    ''' </summary>
    Private Sub GetData_totexbox_To_frm_Make_appointment()
        Cursor.Current = Cursors.WaitCursor

        Try
            Dim cur_index As Integer
            cur_index = ListView1.FocusedItem.Index

            Dim A As String = Nothing

            A = ListView1.Items(cur_index).SubItems(4).Text

            M_cn.Sql = "select * from tb_Customer INNER JOIN tb_Car ON tb_Customer.Cus_ID = tb_Car.Cus_ID where tb_Car.Car_Vin='" & A.Replace("'", "''") & "'"
            Dim cmd As DataTable = M_cn.cmd_excuteTeDataTable()

            With frm_Make_an_appointment
                ' Name, both address lines and phone are joined with spaces into a single text
                ' box.
                .Txt_Cus_Add.Text = cmd.Rows(0).Item("Cus_Name_Last") & " " & cmd.Rows(0).Item("Cus_Address") & " " & cmd.Rows(0).Item("Cus_Address2") & " " & cmd.Rows(0).Item("Cus_Phone")
                .txt_Car_RegNo.Text = cmd.Rows(0).Item("Car_RegNo").ToString
                .txt_Car_Vin.Text = cmd.Rows(0).Item("Car_Vin").ToString
                .Lbl_Cus_ID.Text = cmd.Rows(0).Item("Cus_ID").ToString
                .Auto_ID()

            End With

        Catch ex As Exception
            M_cn.msg_error("กรุณาเลือก ข้อมูล ! " & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try

        Me.Close()
    End Sub


    ''' <summary>
    ''' Resets the customer message combo to three fixed entries, generates a customer ID and loads
    ''' the group names before showing the dialog modally.
    ''' </summary>
    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1_NewCus.Click
        M_gn.PlaySoundEffect_Click()
        With frm_New_Customer
            .Comb_Cus_Messages.Items.Clear()
            .Comb_Cus_Messages.Items.Add("-")
            .Comb_Cus_Messages.Items.Add("...ขอขอบคุณท่านที่ใช้บริการ...")
            .Comb_Cus_Messages.Items.Add("ขอขอบคุณท่านที่ใช้บริการ และมีความยินดีเป็นอย่างยิ่งที่จะบริการในครั้งต่อๆไป")

            .genarate_CustomerID()

            M_cn.Sql = "select Grp_Cus_Name from tb_Customer_Group"
            M_cn.cmd_excuteComboBoxAndListBox(.Comb_grp_Cus)

            ' ShowDialog blocks until the dialog closes, and the car list is not reloaded
            ' afterwards.
            .ShowDialog()

        End With

    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' ตรวจสอบว่าตัวอักษรที่ถูกกดคือ Enter หรือไม่
        If e.KeyChar = Chr(13) Then
            ' ป้องกันการทำงานเริ่มต้นของ Enter (เช่น การเปลี่ยนบรรทัด)
            e.Handled = True
            ' เรียกใช้ฟังก์ชันค้นหา
            Searcth_Car_Listview()
        End If
    End Sub

    Private Sub txt_Search_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_Search.KeyDown
        ' Down moves focus into the list so the arrow keys and Enter work there; Escape closes the
        ' picker from either control.
        If e.KeyCode = Keys.Down Then
            e.Handled = True
            ListView1.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            e.Handled = True
            Me.Close()
        End If
    End Sub
    Private Sub ListView1_KeyDown(sender As Object, e As KeyEventArgs) Handles ListView1.KeyDown
        If e.KeyCode = Keys.Escape Then
            e.Handled = True
            Me.Close()
        ElseIf e.KeyCode = Keys.F5 Then
            e.Handled = True
            txt_Search.Focus()
            txt_Search.SelectAll()
        ElseIf e.KeyCode = Keys.Enter Then
            e.Handled = True
            Select_Datacar()
        End If
    End Sub

    ''' <summary>
    ''' Opens the car dialog in save mode with drop-down-only combos; only the brand list is loaded
    ''' here.
    ''' </summary>
    Private Sub CheckButton3_Click(sender As Object, e As EventArgs) Handles CheckButton3_NewCar.Click
        M_gn.PlaySoundEffect_Click()
        With frm_Ad_New_Car
            .btn_Update.Visible = False
            .btn_Save.Visible = True
            .Comb_Car_New_Brand.DropDownStyle = ComboBoxStyle.DropDownList
            .Comb_Car_New_Model.DropDownStyle = ComboBoxStyle.DropDownList
            .Comb_Car_New_Color.DropDownStyle = ComboBoxStyle.DropDownList
            M_cn.Sql = "select Car_Bran from tb_Car_Bran"
            M_cn.cmd_excuteComboBoxAndListBox(.Comb_Car_New_Brand)
            .btn_Save.Visible = True
            .ShowDialog()
        End With

    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Searcth_Car_Listview()

    End Sub

    ''' <summary>
    ''' Restores both new-record buttons and fixed widths for columns 1 to 3. The loop body ignores
    ''' index, so every pass sets the same three widths.
    ''' </summary>
    Private Sub frm_New_Sale_Select_Car_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        CheckButton1_NewCus.Visible = True
        CheckButton3_NewCar.Visible = True

        For index As Integer = 0 To Me.ListView1.Columns.Count - 1 Step 1
            'Set Name Listview Columns
            Me.ListView1.Columns(1).Width = 140
            Me.ListView1.Columns(2).Width = 200
            Me.ListView1.Columns(3).Width = 160
        Next
    End Sub

End Class
