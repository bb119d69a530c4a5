''' <summary>
''' Loads the bill number fields, default VAT settings and two pipe stock flags from the first row
''' of tbl_setting, saves them back, and hosts the data-reset actions. Each reset button needs its
''' own checkbox ticked, the logged-in user's password re-entered, and a Yes on a confirmation box
''' before anything is deleted. The material, credit and cash resets run statements one at a time
''' through M_cd with no transaction; the credit and cash resets go through ClearTables. Each of the
''' three pipe factory resets runs inside one SqlTransaction. It deletes documents and their stock
''' movements, rebuilds tbl_pipe_stock_balance from the movements that remain, and reseeds identity
''' columns before it commits, rolling everything back on any error.
''' </summary>
Public Class frm_Programsetting
    ''' <summary>
    ''' doc_type value that marks receive-bill rows in tbl_pipe_stock_movement; only those movement
    ''' rows are removed when receive bills are cleared, so movements of other kinds survive and
    ''' still feed the balance rebuild.
    ''' </summary>
    Private Const PipeReceiveDocType As String = "PIPE_RECEIVE"
    ''' <summary>
    ''' doc_type values whose stock movements the production clear deletes.
    ''' DeletePipeProductionStockMovement binds each entry as its own parameter, so adding a type
    ''' here needs no change to the SQL text.
    ''' </summary>
    Private ReadOnly PipeProductionDocTypes() As String = {
        "PIPE_PRODUCTION",
        "PIPE_PRODUCTION_CUT",
        "PIPE_PRODUCTION_ROLL",
        "PIPE_CUT",
        "PIPE_ROLL",
        "PIPE_PROCESS",
        "PIPE_TRANSFORM",
        "PIPE_STOCK_ADJUST"
    }
    ''' <summary>
    ''' Sales tables emptied by the Phase 2 clear, in this order: each item table comes before its
    ''' header, receipt first and quotation last. The same list, plus movement and balance, is
    ''' reseeded by ResetPipePhase2SalesIdentity.
    ''' </summary>
    Private ReadOnly PipePhase2SalesTables() As String = {
        "tbl_pipe_receipt_item",
        "tbl_pipe_receipt_header",
        "tbl_pipe_billing_item",
        "tbl_pipe_billing_header",
        "tbl_pipe_iv_item",
        "tbl_pipe_iv_header",
        "tbl_pipe_sale_item",
        "tbl_pipe_sale_header",
        "tbl_pipe_quotation_item",
        "tbl_pipe_quotation_header"
    }

    ''' <summary>
    ''' Sets the window icon and fills the controls from tbl_setting as soon as the form opens.
    ''' </summary>
    Private Sub frm_Programsetting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Getdata()
    End Sub

    ''' <summary>
    ''' Reads settings into the controls. It expects tbl_setting to hold at least one row, because
    ''' only Rows(0) is read, and it is called again after a save so the form shows what was stored.
    ''' </summary>
    Private Sub Getdata()
        ' Both Ensure calls run before the select on tbl_setting, so the columns the later getters
        ' read are handled first.
        M_chktable.EnsureDefaultVatSettingColumns()
        M_chktable.EnsurePipeFactoryGeneralSettingColumns()
        M_cd.Sql = "select * from tbl_setting"
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        txt_material_receiv_bill.Text = dt.Rows(0)("material_receiv_bill_number").ToString
        txt_material_order_bill.Text = dt.Rows(0)("material_order_bill_number").ToString
        txt_product_order_bill.Text = dt.Rows(0)("product_order_bill_number").ToString
        txt_product_delivery_bill.Text = dt.Rows(0)("product_delivery_bill_number").ToString
        chk_vatType_include.Checked = M_chktable.GetDefaultVatTypeInclude()
        ' Shown with at most two decimals and a " %" suffix, e.g. 7 shows as "7 %" and 7.456 as
        ' "7.46 %"; the Enter and Leave handlers below keep this format.
        txt_vat_percent.Text = M_chktable.GetDefaultVatPercent().ToString("0.##") & " %"
        CheckBox_pipe_allow_negative_stock.Checked = M_chktable.GetPipeAllowNegativeStock()
        CheckBox_pipe_allow_process_mismatch.Checked = M_chktable.GetPipeAllowProcessMismatch()

    End Sub

    ''' <summary>
    ''' Writes every field back to tbl_setting after a Yes/No confirmation, then reloads the form on
    ''' success.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If M_cd.confirm("คุณต้องแก้ไขข้อมูลใหม่ ! ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        M_cd.connect()

        ' The statement has no WHERE clause, so every row of tbl_setting receives the same values,
        ' while Getdata shows only the first row.
        M_cd.Sql = "Update tbl_setting Set 
                material_receiv_bill_number=@material_receiv_bill_number,
                material_order_bill_number=@material_order_bill_number,
                product_order_bill_number=@product_order_bill_number,
                product_delivery_bill_number=@product_delivery_bill_number,
                default_vat_type_include=@default_vat_type_include,
                default_vat_percent=@default_vat_percent,
                pipe_allow_negative_stock=@pipe_allow_negative_stock,
                pipe_allow_process_mismatch=@pipe_allow_process_mismatch"
        ' An empty Swicht_ConnectionString_Control setting selects M_cd.Cn, and any other value
        ' selects M_cd.Cn2; every database call in this form uses the same rule.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("material_receiv_bill_number", txt_material_receiv_bill.Text)
        M_cd.cmd.Parameters.AddWithValue("material_order_bill_number", txt_material_order_bill.Text)
        M_cd.cmd.Parameters.AddWithValue("product_order_bill_number", txt_product_order_bill.Text)
        M_cd.cmd.Parameters.AddWithValue("product_delivery_bill_number", txt_product_delivery_bill.Text)
        M_cd.cmd.Parameters.AddWithValue("default_vat_type_include", chk_vatType_include.Checked)
        ' The text box holds a display string such as "7.5 %", so the suffix is stripped before
        ' parsing; text that does not parse leaves txtNum at 0, and 0 is what gets saved.
        Dim txtNum As Decimal = 0
        Decimal.TryParse(txt_vat_percent.Text.Replace("%", "").Trim, txtNum)
        M_cd.cmd.Parameters.AddWithValue("default_vat_percent", txtNum)
        M_cd.cmd.Parameters.AddWithValue("pipe_allow_negative_stock", CheckBox_pipe_allow_negative_stock.Checked)
        M_cd.cmd.Parameters.AddWithValue("pipe_allow_process_mismatch", CheckBox_pipe_allow_process_mismatch.Checked)
        ' Zero affected rows means tbl_setting had no row to update, e.g. an empty table; the form
        ' is then not reloaded.
        If M_cd.cmd.ExecuteNonQuery() = 0 Then
            M_cd.msg_confirm("แก้ใขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            Getdata()
            M_cd.msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the display format when focus leaves: "7.50" becomes "7.5 %", "7" becomes "7 %",
    ''' and text that does not parse with the current culture becomes "0 %".
    ''' </summary>
    Private Sub txt_vat_percent_Leave(sender As Object, e As EventArgs) Handles txt_vat_percent.Leave
        Dim txtNum = txt_vat_percent.Text.Replace("%", "").Trim
        Dim num As Decimal = 0
        If Decimal.TryParse(txtNum, num) Then
            txt_vat_percent.Text = num.ToString("0.##") & " %"
        Else
            txt_vat_percent.Text = "0 %"
        End If
    End Sub

    ''' <summary>
    ''' Removes the suffix while the field has focus, so the user edits a bare number; Leave adds
    ''' the suffix back.
    ''' </summary>
    Private Sub txt_vat_percent_Enter(sender As Object, e As EventArgs) Handles txt_vat_percent.Enter
        txt_vat_percent.Text = txt_vat_percent.Text.Replace("%", "").Trim
        txt_vat_percent.SelectAll()
    End Sub

    ''' <summary>
    ''' A mouse click after Enter would place the caret and drop the selection that Enter made, so
    ''' the whole value is selected again.
    ''' </summary>
    Private Sub txt_vat_percent_MouseClick(sender As Object, e As MouseEventArgs) Handles txt_vat_percent.MouseClick
        txt_vat_percent.SelectAll()
    End Sub


#Region "จัดการล้างข้อมูลในระบบ"
    ''' <summary>
    ''' Master switch for the material reset group: unticking it disables the group and also clears
    ''' CheckBox1_material_steel, so the tick has to be given again before the next delete.
    ''' </summary>
    Private Sub CheckBox1_comfirm_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1_comfirm.CheckedChanged
        If CheckBox1_comfirm.Checked Then
            GroupBox2_confirm.Enabled = True
        Else
            GroupBox2_confirm.Enabled = False
            CheckBox1_material_steel.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Material reset: after the checkbox, password and Yes checks it empties the material order,
    ''' receive, stock and product order/delivery/processing tables one by one. tjob counts tables
    ''' emptied, not rows removed.
    ''' </summary>
    Private Sub btn_confirm1_Click(sender As Object, e As EventArgs) Handles btn_confirm1.Click
        If CheckBox1_material_steel.Checked = False Then
            M_cd.msg_confirm("กรุณาติกยืนยันการลบ !", "แจ้งเตือน")
            Exit Sub
        End If

        ' --- 1. Password Validation Logic ---
        M_cd.connect()
        ' Password check inlined here; ConfirmCurrentUserPassword performs the same steps for the
        ' pipe resets.
        Dim pwdCn As SqlClient.SqlConnection = If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2)
        If pwdCn.State <> ConnectionState.Open Then pwdCn.Open()
        Dim pwd As String
        Using pwdCmd As New SqlClient.SqlCommand("SELECT password FROM tbl_account WHERE Username=@Username", pwdCn)
            pwdCmd.Parameters.AddWithValue("@Username", If(M_permiss.Login_username, ""))
            pwd = CStr(pwdCmd.ExecuteScalar())
        End Using
        Dim correctPassword As String = pwd

        ' เรียกใช้ฟังก์ชันเพื่อขอรหัสผ่านจากผู้ใช้
        Dim inputPassword As String = M_gn.PromptPassword("ยืนยันรหัสผ่านของคุณ")

        ' ตรวจสอบ: หากผู้ใช้กด Cancel (Nothing) หรือไม่ใส่อะไรเข้ามา
        If String.IsNullOrEmpty(inputPassword) Then
            MessageBox.Show("ยกเลิกการดำเนินการ")
            Exit Sub
        End If

        ' ตรวจสอบรหัสผ่าน
        If inputPassword <> correctPassword Then
            M_cd.msg_confirm("รหัสผ่านไม่ถูกต้อง", "แจ้งเตือน")
            Exit Sub
        End If
        ' --- End Password Logic ---

        If M_cd.confirm("คุณต้องการลบ ทั้งงหมด ! ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        ' tjob rises by one for each table that had rows, so it ends between 0 and 11 and drives
        ' the final message.
        Dim tjob As Integer = 0
        ' The wait cursor is set but never restored in this method.
        Cursor.Current = Cursors.WaitCursor
        ' material_order master data
        M_cd.Sql = "delete from tbl_material_order"
        ' Unlike the blocks below, this block's test is the affected-row count of the delete
        ' itself rather than a COUNT(*) query, so the delete inside the If finds nothing left to
        ' remove.
        If M_cd.cmd_excuteNonquery > 0 Then
            M_cd.Sql = "delete from tbl_material_order"
            M_cd.cmd_excuteNonquery()
            tjob += 1
            ' RESEED 0 on a table that has held rows makes the next insert get 0 plus the
            ' increment, e.g. 1 for an increment of 1.
            M_cd.Sql = "DBCC CHECKIDENT('[dbo].[tbl_material_order]', RESEED, 0)"
            M_cd.cmd_excuteNonquery()
        End If

        ' material_received data
        M_cd.Sql = "select count (*) from tbl_material_received"
        If M_cd.cmd_excuteScalar > 0 Then
            M_cd.Sql = "delete from tbl_material_received"
            M_cd.cmd_excuteNonquery()
            tjob += 1
            M_cd.Sql = "DBCC CHECKIDENT('[dbo].[tbl_material_received]', RESEED, 0)"
            M_cd.cmd_excuteNonquery()
        End If
        ' material_received_pic
        M_cd.Sql = "select count (*) from tbl_material_received_pic"
        If M_cd.cmd_excuteScalar > 0 Then
            M_cd.Sql = "delete from tbl_material_received_pic"
            M_cd.cmd_excuteNonquery()
            tjob += 1
        End If
        ' material stock
        M_cd.Sql = "select count (*) from tbl_material_stock"
        If M_cd.cmd_excuteScalar > 0 Then
            M_cd.Sql = "delete from tbl_material_stock"
            M_cd.cmd_excuteNonquery()
            tjob += 1
        End If
        ' material_stock_processed
        M_cd.Sql = "select count (*) from tbl_material_stock_processed"
        If M_cd.cmd_excuteScalar > 0 Then
            M_cd.Sql = "delete from tbl_material_stock_processed"
            M_cd.cmd_excuteNonquery()
            tjob += 1
        End If

        ' ส่งสินค้าออก
        M_cd.Sql = "select count (*) from tbl_product_delivery"
        If M_cd.cmd_excuteScalar > 0 Then
            M_cd.Sql = "delete from tbl_product_delivery"
            M_cd.cmd_excuteNonquery()
            tjob += 1
            M_cd.Sql = "DBCC CHECKIDENT('[dbo].[tbl_product_delivery]', RESEED, 0)"
            M_cd.cmd_excuteNonquery()
        End If


        ' สั่งผลิตสินค้า จนถึงจบขบวนการ
        M_cd.Sql = "select count (*) from tbl_product_order"
        If M_cd.cmd_excuteScalar > 0 Then
            M_cd.Sql = "delete from tbl_product_order"
            M_cd.cmd_excuteNonquery()
            tjob += 1
            M_cd.Sql = "DBCC CHECKIDENT('[dbo].[tbl_product_order]', RESEED, 0)"
            M_cd.cmd_excuteNonquery()
        End If

        ' ตารางเกี่ยวกับ Stock สินค้า สำเร็จรูป
        M_cd.Sql = "select count (*) from tbl_product_stock"
        If M_cd.cmd_excuteScalar > 0 Then
            M_cd.Sql = "delete from tbl_product_stock"
            M_cd.cmd_excuteNonquery()
            tjob += 1
        End If
        M_cd.Sql = "select count (*) from tbl_order_processing"
        If M_cd.cmd_excuteScalar > 0 Then
            M_cd.Sql = "delete from tbl_order_processing"
            M_cd.cmd_excuteNonquery()
            tjob += 1
        End If
        M_cd.Sql = "select count (*) from tbl_order_processing_prd"
        If M_cd.cmd_excuteScalar > 0 Then
            M_cd.Sql = "delete from tbl_order_processing_prd"
            M_cd.cmd_excuteNonquery()
            tjob += 1
        End If

        M_cd.Sql = "select count (*) from tbl_order_processing_slit"
        If M_cd.cmd_excuteScalar > 0 Then
            M_cd.Sql = "delete from tbl_order_processing_slit"
            M_cd.cmd_excuteNonquery()
            tjob += 1
        End If

        ' Zero means every table was already empty; only a run that deleted something unticks the
        ' master checkbox, which also clears the material tick.
        If tjob = 0 Then
            M_cd.msg_confirm("ไม่พบข้อมูลที่ต้องการลบ !", "แจ้งเตือน")
        Else
            CheckBox1_comfirm.Checked = False
            M_cd.msg_ok("ดำเนินการลบข้อมูลเสร็จ" & vbCrLf &
                "ลบรายการ (" & tjob & ")" _
                , "สำเร็จ")
        End If
    End Sub

    ''' <summary>
    ''' Empties each listed table that has rows, in the order given, and returns how many tables
    ''' were emptied along with their names. No transaction wraps the loop, so an error partway
    ''' leaves the earlier tables already emptied.
    ''' </summary>
    Private Function ClearTables(tablesToClear As String()) As (Integer, List(Of String))
        Dim clearedCount As Integer = 0
        Dim clearedTables As New List(Of String)()
        For Each tableName In tablesToClear
            M_cd.Sql = "SELECT COUNT(*) FROM " & tableName
            ' The COUNT(*) check skips empty tables, so they are neither counted, listed, reseeded
            ' nor have their running number reset.
            If M_cd.cmd_excuteScalar > 0 Then
                M_cd.Sql = "DELETE FROM " & tableName
                M_cd.cmd_excuteNonquery()
                clearedCount += 1
                clearedTables.Add(tableName)
                ' Only tables that have an identity column are reseeded; asking sys.columns first
                ' keeps DBCC CHECKIDENT from being run on a table without one.
                M_cd.Sql = "SELECT 1 FROM sys.columns WHERE object_id = OBJECT_ID('" & tableName & "') AND is_identity = 1"
                If M_cd.cmd_excuteScalar > 0 Then
                    M_cd.Sql = "DBCC CHECKIDENT ('" & tableName & "', RESEED, 0)"
                    M_cd.cmd_excuteNonquery()
                End If
                ' Puts this table's running document number in tbl_bill_running back to 0; where
                ' no row has that table_name, the update changes nothing.
                M_cd.Sql = "UPDATE tbl_bill_running SET last_number = 0 WHERE table_name='" & tableName & "'"
                M_cd.cmd_excuteNonquery()
            End If
        Next
        ' The function name serves as the result variable here; the tuple is (number of tables
        ' emptied, names in deletion order).
        ClearTables = (clearedCount, clearedTables)
        Return ClearTables
    End Function

    ''' <summary>
    ''' Credit-purchase reset: after the checkbox, password and Yes checks it empties the payment,
    ''' AP invoice, GRN, PO and PR tables through ClearTables.
    ''' </summary>
    Private Sub btn_confirm2_Click(sender As Object, e As EventArgs) Handles btn_confirm2_credit.Click
        If CheckBox2_Credit.Checked = False Then
            M_cd.msg_confirm("กรุณาติกยืนยันการลบ !", "แจ้งเตือน")
            Exit Sub
        End If

        ' --- 1. Password Validation Logic ---
        M_cd.connect()
        Dim pwdCn As SqlClient.SqlConnection = If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2)
        If pwdCn.State <> ConnectionState.Open Then pwdCn.Open()
        Dim pwd As String
        Using pwdCmd As New SqlClient.SqlCommand("SELECT password FROM tbl_account WHERE Username=@Username", pwdCn)
            pwdCmd.Parameters.AddWithValue("@Username", If(M_permiss.Login_username, ""))
            pwd = CStr(pwdCmd.ExecuteScalar())
        End Using
        Dim correctPassword As String = pwd

        ' เรียกใช้ฟังก์ชันเพื่อขอรหัสผ่านจากผู้ใช้
        Dim inputPassword As String = M_gn.PromptPassword("ยืนยันรหัสผ่านของคุณ")

        ' ตรวจสอบ: หากผู้ใช้กด Cancel (Nothing) หรือไม่ใส่อะไรเข้ามา
        If String.IsNullOrEmpty(inputPassword) Then
            MessageBox.Show("ยกเลิกการดำเนินการ")
            Exit Sub
        End If

        ' ตรวจสอบรหัสผ่าน
        If inputPassword <> correctPassword Then
            M_cd.msg_confirm("รหัสผ่านไม่ถูกต้อง", "แจ้งเตือน")
            Exit Sub
        End If
        ' --- End Password Logic ---

        Dim confirmMsg = "คุณต้องการลบ:" & vbCrLf &
                        "1. ใบขอซื้อ PR" & vbCrLf &
                        "2. ใบสั่งซื้อ PO" & vbCrLf &
                        "3. ใบรับสินค้า GRN" & vbCrLf &
                        "4. ใบแจ้งหนี้จากเจ้าหนี้ APINV" & vbCrLf &
                        "5. ใบชำระหนี้ PM" & vbCrLf & vbCrLf &
                        "คุณต้องการล้างข้อมูลทั้งหมด ใช่หรือไม่ ?"
        ' Uses MsgBox directly rather than M_cd.confirm, so the multi-line list of documents can
        ' appear in the question.
        If MsgBox(confirmMsg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ยืนยันการลบข้อมูล") = MsgBoxResult.No Then Exit Sub


        Cursor.Current = Cursors.WaitCursor

        ' ลำดับการลบ ต้อง ลบ table ลูก ก่อน แล้วค่อยลบ table แม่
        Dim tablesToClear = {
            "tbl_payment_item", "tbl_payment_header",
            "tbl_invoice_item_ap", "tbl_invoice_Header_ap",
            "tbl_GRN_Item", "tbl_GRN_Header",
            "tbl_PO_item", "tbl_PO_Header",
            "tbl_PR_item", "tbl_PR_Header"
        }

        Dim result = ClearTables(tablesToClear)

        ' Item1 is the number of tables emptied, e.g. 4 when only the PR and PO item and header
        ' tables held rows; Item2 lists those names for the message.
        If result.Item1 > 0 Then
            M_cd.msg_ok("ลบข้อมูลสำเร็จทั้งหมด " & result.Item1 & " ตาราง: " & String.Join(", ", result.Item2), "สำเร็จ")
            CheckBox2_Credit.Checked = False
        Else
            M_cd.msg_confirm("ไม่พบรายการข้อมูลที่ต้องการลบ !", "แจ้งเตือน")
        End If
    End Sub

    ''' <summary>
    ''' Cash reset: the same checkbox, password and confirmation steps as the credit reset, then
    ''' tbl_cash_item and tbl_cash_Header go through ClearTables.
    ''' </summary>
    Private Sub btn_confirm3_cash_Click(sender As Object, e As EventArgs) Handles btn_confirm3_cash.Click
        If CheckBox3_Cash.Checked = False Then
            M_cd.msg_confirm("กรุณาติกยืนยันการลบ !", "แจ้งเตือน")
            Exit Sub
        End If

        ' --- 1. Password Validation Logic ---
        M_cd.connect()
        Dim pwdCn As SqlClient.SqlConnection = If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2)
        If pwdCn.State <> ConnectionState.Open Then pwdCn.Open()
        Dim pwd As String
        Using pwdCmd As New SqlClient.SqlCommand("SELECT password FROM tbl_account WHERE Username=@Username", pwdCn)
            pwdCmd.Parameters.AddWithValue("@Username", If(M_permiss.Login_username, ""))
            pwd = CStr(pwdCmd.ExecuteScalar())
        End Using
        Dim correctPassword As String = pwd

        ' เรียกใช้ฟังก์ชันเพื่อขอรหัสผ่านจากผู้ใช้
        Dim inputPassword As String = M_gn.PromptPassword("ยืนยันรหัสผ่านของคุณ")

        ' ตรวจสอบ: หากผู้ใช้กด Cancel (Nothing) หรือไม่ใส่อะไรเข้ามา
        If String.IsNullOrEmpty(inputPassword) Then
            MessageBox.Show("ยกเลิกการดำเนินการ")
            Exit Sub
        End If

        ' ตรวจสอบรหัสผ่าน
        If inputPassword <> correctPassword Then
            M_cd.msg_confirm("รหัสผ่านไม่ถูกต้อง", "แจ้งเตือน")
            Exit Sub
        End If
        ' --- End Password Logic ---

        Dim confirmMsg = "คุณต้องการลบ:" & vbCrLf &
                        "1. ใบชำระเงินสด CASH" & vbCrLf &
                        "คุณต้องการล้างข้อมูลทั้งหมด ใช่หรือไม่ ?"
        If MsgBox(confirmMsg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ยืนยันการลบข้อมูล") = MsgBoxResult.No Then Exit Sub

        Cursor.Current = Cursors.WaitCursor

        ' ลำดับการลบ ต้อง ลบ table ลูก ก่อน แล้วค่อยลบ table แม่
        Dim tablesToClear = {
            "tbl_cash_item", "tbl_cash_Header"
        }

        Dim result = ClearTables(tablesToClear)

        If result.Item1 > 0 Then
            M_cd.msg_ok("ลบข้อมูลสำเร็จทั้งหมด " & result.Item1 & " ตาราง: " & String.Join(", ", result.Item2), "สำเร็จ")
            CheckBox3_Cash.Checked = False
        Else
            M_cd.msg_confirm("ไม่พบรายการข้อมูลที่ต้องการลบ !", "แจ้งเตือน")
        End If
    End Sub

    ''' <summary>
    ''' Master switch for the three pipe factory clears: it enables or disables their checkboxes and
    ''' buttons together. Each successful pipe clear unticks it, so every run has to be armed again.
    ''' </summary>
    Private Sub CheckBox_pipe_factory_clear_confirm_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_pipe_factory_clear_confirm.CheckedChanged
        Dim enableClear As Boolean = CheckBox_pipe_factory_clear_confirm.Checked

        CheckBox_pipe_receive_clear.Enabled = enableClear
        btn_confirm_pipe_receive_clear.Enabled = enableClear
        CheckBox_pipe_production_clear.Enabled = enableClear
        btn_confirm_pipe_production_clear.Enabled = enableClear
        CheckBox_pipe_phase2_sales_clear.Enabled = enableClear
        btn_confirm_pipe_phase2_sales_clear.Enabled = enableClear

        ' Unticking also clears the three section ticks, so re-enabling never leaves an old tick
        ' in place.
        If enableClear = False Then
            CheckBox_pipe_receive_clear.Checked = False
            CheckBox_pipe_production_clear.Checked = False
            CheckBox_pipe_phase2_sales_clear.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Clears all pipe receive bills inside one transaction and then rebuilds stock balances from
    ''' the movements that remain, so stock that came from production or sales documents is kept.
    ''' </summary>
    Private Sub btn_confirm_pipe_receive_clear_Click(sender As Object, e As EventArgs) Handles btn_confirm_pipe_receive_clear.Click
        If CheckBox_pipe_receive_clear.Checked = False Then
            M_cd.msg_confirm("กรุณาติ๊กยืนยันการล้างบิลรับเข้า Pipe Factory !", "แจ้งเตือน")
            Exit Sub
        End If

        If Not ConfirmCurrentUserPassword() Then Exit Sub

        Dim confirmMsg = "คุณต้องการล้างข้อมูลบิลรับเข้า Pipe Factory ใช่หรือไม่ ?" & vbCrLf & vbCrLf &
                         "รายการที่จะล้าง:" & vbCrLf &
                         "1. หัวบิลรับเข้า tbl_pipe_receive_header" & vbCrLf &
                         "2. รายการสินค้าในบิล tbl_pipe_receive_item" & vbCrLf &
                         "3. รายการเคลื่อนไหวสต็อกของบิลรับเข้า tbl_pipe_stock_movement" & vbCrLf &
                         "4. ยอดคงเหลือสต็อกปัจจุบัน tbl_pipe_stock_balance" & vbCrLf & vbCrLf &
                         "การดำเนินการนี้ใช้สำหรับเริ่มระบบใหม่ และไม่สามารถกู้คืนได้"
        If MsgBox(confirmMsg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ยืนยันการล้างบิลรับเข้า Pipe Factory") = MsgBoxResult.No Then Exit Sub

        ' Declared outside the Try so Catch and Finally can see whatever was created before a
        ' failure.
        Cursor.Current = Cursors.WaitCursor
        Dim sqlCn As SqlClient.SqlConnection = Nothing
        Dim trans As SqlClient.SqlTransaction = Nothing

        Try
            M_cd.connect()
            sqlCn = If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2)
            If sqlCn.State <> ConnectionState.Open Then sqlCn.Open()
            ' Every statement from here to Commit must run on this connection with this
            ' transaction; ExecuteNonQueryInTransaction attaches both.
            trans = sqlCn.BeginTransaction()

            ' Only receive movements go; movements of other doc_types stay, and the rebuild below
            ' sums them.
            Dim deletedMovementCount As Integer = ExecuteNonQueryInTransaction("DELETE FROM tbl_pipe_stock_movement WHERE doc_type = @doc_type", sqlCn, trans,
                                                                               New SqlClient.SqlParameter("@doc_type", PipeReceiveDocType))
            ' Every balance row is removed here, and the rebuild empties the table again before it
            ' inserts, so the balance ends up derived only from the remaining movements.
            Dim deletedBalanceCount As Integer = ExecuteNonQueryInTransaction("DELETE FROM tbl_pipe_stock_balance", sqlCn, trans)
            ' Items are deleted before headers, so item rows are gone before the header rows they
            ' belong to.
            Dim deletedItemCount As Integer = ExecuteNonQueryInTransaction("DELETE FROM tbl_pipe_receive_item", sqlCn, trans)
            Dim deletedHeaderCount As Integer = ExecuteNonQueryInTransaction("DELETE FROM tbl_pipe_receive_header", sqlCn, trans)
            RebuildPipeStockBalanceFromMovement(sqlCn, trans)
            ' Reseeding comes after the deletes, so empty tables restart at their seed and
            ' non-empty ones follow their remaining rows.
            ResetPipeReceiveIdentity(sqlCn, trans)

            trans.Commit()
            ' Setting trans to Nothing after Commit keeps the Catch from trying to roll back a
            ' committed transaction if a later UI step throws, and keeps Finally from disposing
            ' it.
            trans = Nothing
            CheckBox_pipe_receive_clear.Checked = False
            CheckBox_pipe_factory_clear_confirm.Checked = False

            ' The balance count is taken before the rebuild, so it can be non-zero with no receive
            ' data: with 5 balance rows from production only, 5 are deleted, 5 come back from the
            ' rebuild, and a success message still appears.
            Dim totalDeleted As Integer = deletedMovementCount + deletedBalanceCount + deletedItemCount + deletedHeaderCount
            If totalDeleted = 0 Then
                M_cd.msg_confirm("ไม่พบข้อมูลบิลรับเข้า Pipe Factory ที่ต้องการล้าง !", "แจ้งเตือน")
            Else
                M_cd.msg_ok("ล้างข้อมูลบิลรับเข้า Pipe Factory สำเร็จ" & vbCrLf &
                            "หัวบิลรับเข้า: " & deletedHeaderCount & " รายการ" & vbCrLf &
                            "รายการสินค้าในบิล: " & deletedItemCount & " รายการ" & vbCrLf &
                            "Stock Movement: " & deletedMovementCount & " รายการ" & vbCrLf &
                            "Stock Balance: " & deletedBalanceCount & " รายการ",
                            "สำเร็จ")
            End If

        Catch ex As Exception
            If trans IsNot Nothing Then
                ' A failing Rollback is ignored so the message shows the original error and not
                ' the rollback error.
                Try
                    trans.Rollback()
                Catch
                End Try
            End If
            M_cd.msg_confirm("ล้างข้อมูลบิลรับเข้า Pipe Factory ไม่สำเร็จ !" & vbCrLf & ex.Message, "แจ้งเตือน")
        Finally
            ' Only an uncommitted transaction is still referenced here; it is disposed whether or
            ' not the rollback succeeded.
            If trans IsNot Nothing Then trans.Dispose()
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Clears customer orders, production (cut/roll) documents and stock adjustments along with
    ''' their movements in one transaction, then rebuilds balances from what remains.
    ''' </summary>
    Private Sub btn_confirm_pipe_production_clear_Click(sender As Object, e As EventArgs) Handles btn_confirm_pipe_production_clear.Click
        If CheckBox_pipe_production_clear.Checked = False Then
            M_cd.msg_confirm("กรุณาติ๊กยืนยันการล้างออเดอร์และเอกสารผลิต Pipe Factory !", "แจ้งเตือน")
            Exit Sub
        End If

        If Not ConfirmCurrentUserPassword() Then Exit Sub

        Dim confirmMsg = "คุณต้องการล้างข้อมูลออเดอร์และเอกสารผลิต Pipe Factory ใช่หรือไม่ ?" & vbCrLf & vbCrLf &
                         "รายการที่จะล้าง:" & vbCrLf &
                         "1. บิลออเดอร์ลูกค้า tbl_pipe_customer_order_header / item" & vbCrLf &
                         "2. กระบวนการผลิต ตัด/รีดหด tbl_pipe_production_header / input / output / รายละเอียดใบรีด" & vbCrLf &
                         "3. Stock Movement ฝั่งผลิต/ตัด/รีดหด และ rebuild Stock Balance จาก movement ที่เหลือ" & vbCrLf & vbCrLf &
                         "ข้อมูล Master เช่น สินค้า ลูกค้า เครื่องจักร แม่พิมพ์ คลัง และที่เก็บ จะไม่ถูกลบ" & vbCrLf &
                         "การดำเนินการนี้ใช้สำหรับเริ่มกระบวนการใหม่ และไม่สามารถกู้คืนได้"
        If MsgBox(confirmMsg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ยืนยันการล้างออเดอร์และเอกสารผลิต Pipe Factory") = MsgBoxResult.No Then Exit Sub

        Cursor.Current = Cursors.WaitCursor
        Dim sqlCn As SqlClient.SqlConnection = Nothing
        Dim trans As SqlClient.SqlTransaction = Nothing

        Try
            M_cd.connect()
            sqlCn = If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2)
            If sqlCn.State <> ConnectionState.Open Then sqlCn.Open()
            trans = sqlCn.BeginTransaction()

            ' Removes only movements whose doc_type is in PipeProductionDocTypes, so receive and
            ' sale movements remain for the rebuild.
            Dim deletedProductionMovementCount As Integer = DeletePipeProductionStockMovement(sqlCn, trans)
            Dim deletedAdjustItemCount As Integer = ExecuteNonQueryInTransaction("DELETE FROM tbl_pipe_stock_adjust_item", sqlCn, trans)
            Dim deletedAdjustHeaderCount As Integer = ExecuteNonQueryInTransaction("DELETE FROM tbl_pipe_stock_adjust_header", sqlCn, trans)
            ' Roll step and roll spec go before output, input and the production header, and each
            ' item table goes before its header, so child rows are removed first.
            Dim deletedRollStepCount As Integer = ExecuteNonQueryInTransaction("DELETE FROM tbl_pipe_production_roll_step", sqlCn, trans)
            Dim deletedRollSpecCount As Integer = ExecuteNonQueryInTransaction("DELETE FROM tbl_pipe_production_roll_spec", sqlCn, trans)
            Dim deletedOutputCount As Integer = ExecuteNonQueryInTransaction("DELETE FROM tbl_pipe_production_output", sqlCn, trans)
            Dim deletedInputCount As Integer = ExecuteNonQueryInTransaction("DELETE FROM tbl_pipe_production_input", sqlCn, trans)
            Dim deletedProductionHeaderCount As Integer = ExecuteNonQueryInTransaction("DELETE FROM tbl_pipe_production_header", sqlCn, trans)
            Dim deletedCustomerOrderItemCount As Integer = ExecuteNonQueryInTransaction("DELETE FROM tbl_pipe_customer_order_item", sqlCn, trans)
            Dim deletedCustomerOrderHeaderCount As Integer = ExecuteNonQueryInTransaction("DELETE FROM tbl_pipe_customer_order_header", sqlCn, trans)
            ' Rebuilding after the deletes drops the stock produced or adjusted by the removed
            ' documents from the balance.
            RebuildPipeStockBalanceFromMovement(sqlCn, trans)
            ResetPipeProductionIdentity(sqlCn, trans)

            trans.Commit()
            trans = Nothing
            CheckBox_pipe_production_clear.Checked = False
            CheckBox_pipe_factory_clear_confirm.Checked = False

            ' Sums rows across all ten deletes; zero means nothing was found, and that gives the
            ' warning instead of the success summary.
            Dim totalDeleted As Integer = deletedProductionMovementCount + deletedRollStepCount + deletedRollSpecCount + deletedOutputCount + deletedInputCount + deletedProductionHeaderCount +
                                          deletedAdjustItemCount + deletedAdjustHeaderCount + deletedCustomerOrderItemCount + deletedCustomerOrderHeaderCount
            If totalDeleted = 0 Then
                M_cd.msg_confirm("ไม่พบข้อมูลออเดอร์หรือเอกสารผลิต Pipe Factory ที่ต้องการล้าง !", "แจ้งเตือน")
            Else
                M_cd.msg_ok("ล้างข้อมูลออเดอร์และเอกสารผลิต Pipe Factory สำเร็จ" & vbCrLf &
                            "ออเดอร์ลูกค้า: " & deletedCustomerOrderHeaderCount & " หัวบิล / " & deletedCustomerOrderItemCount & " รายการ" & vbCrLf &
                            "กระบวนการตัด/รีดหด: " & deletedProductionHeaderCount & " หัวรายการ / Input " & deletedInputCount & " / Output " & deletedOutputCount & vbCrLf &
                            "ใบปรับสต็อก: " & deletedAdjustHeaderCount & " หัวบิล / " & deletedAdjustItemCount & " รายการ" & vbCrLf &
                            "Stock Movement ฝั่งผลิต: " & deletedProductionMovementCount & " รายการ",
                            "สำเร็จ")
            End If

        Catch ex As Exception
            If trans IsNot Nothing Then
                Try
                    trans.Rollback()
                Catch
                End Try
            End If
            M_cd.msg_confirm("ล้างข้อมูลออเดอร์และเอกสารผลิต Pipe Factory ไม่สำเร็จ !" & vbCrLf & ex.Message, "แจ้งเตือน")
        Finally
            If trans IsNot Nothing Then trans.Dispose()
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Clears every Phase 2 sales document table and the PIPE_SALE stock movements in one
    ''' transaction, rebuilds balances, then resets identity seeds and running document numbers.
    ''' </summary>
    Private Sub btn_confirm_pipe_phase2_sales_clear_Click(sender As Object, e As EventArgs) Handles btn_confirm_pipe_phase2_sales_clear.Click
        If CheckBox_pipe_phase2_sales_clear.Checked = False Then
            M_cd.msg_confirm("กรุณาติ๊กยืนยันการล้างข้อมูลขาย Phase 2 Pipe Factory !", "แจ้งเตือน")
            Exit Sub
        End If

        If Not ConfirmCurrentUserPassword() Then Exit Sub

        Dim confirmMsg = "คุณต้องการล้างข้อมูลขาย Phase 2 Pipe Factory ใช่หรือไม่ ?" & vbCrLf & vbCrLf &
                         "รายการที่จะล้าง:" & vbCrLf &
                         "1. ใบขายสินค้า IS tbl_pipe_sale_header / item" & vbCrLf &
                         "2. เอกสาร IV tbl_pipe_iv_header / item" & vbCrLf &
                         "3. ใบวางบิล BN tbl_pipe_billing_header / item" & vbCrLf &
                         "4. ใบเสร็จรับเงิน RC tbl_pipe_receipt_header / item" & vbCrLf &
                         "5. ใบเสนอราคา QT tbl_pipe_quotation_header / item" & vbCrLf & vbCrLf &
                         "ข้อมูล Phase 1 เช่น สินค้า ลูกค้า ออเดอร์ ผลิต และสต็อก จะไม่ถูกลบ" & vbCrLf &
                         "การดำเนินการนี้ใช้สำหรับเริ่มระบบขายใหม่ และไม่สามารถกู้คืนได้"
        If MsgBox(confirmMsg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ยืนยันการล้างข้อมูลขาย Phase 2 Pipe Factory") = MsgBoxResult.No Then Exit Sub

        Cursor.Current = Cursors.WaitCursor
        Dim sqlCn As SqlClient.SqlConnection = Nothing
        Dim trans As SqlClient.SqlTransaction = Nothing

        Try
            M_cd.connect()
            sqlCn = If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2)
            If sqlCn.State <> ConnectionState.Open Then sqlCn.Open()
            trans = sqlCn.BeginTransaction()

            ' PIPE_SALE is written here as a literal and is not among the class fields; changing
            ' the sale doc_type means changing this line.
            Dim deletedMovementCount As Integer = ExecuteNonQueryInTransaction("DELETE FROM tbl_pipe_stock_movement WHERE doc_type = @doc_type", sqlCn, trans,
                                                                               New SqlClient.SqlParameter("@doc_type", "PIPE_SALE"))
            ' Collects the names of tables that actually lost rows, starting with the movement
            ' entry, for the success message.
            Dim deletedMovementLogs As New List(Of String)()
            If deletedMovementCount > 0 Then deletedMovementLogs.Add("tbl_pipe_stock_movement(PIPE_SALE)")

            Dim deletedSalesTableCount As Integer = 0
            ' The loop follows PipePhase2SalesTables, so item tables are emptied before their
            ' headers.
            For Each tableName In PipePhase2SalesTables
                ' The table name is joined into the SQL text; the names come only from the fixed
                ' PipePhase2SalesTables list.
                Dim deletedCount As Integer = ExecuteNonQueryInTransaction("DELETE FROM " & tableName, sqlCn, trans)
                If deletedCount > 0 Then
                    ' Counts tables that had rows, not rows; e.g. sale and IV items and headers
                    ' with data give 4.
                    deletedSalesTableCount += 1
                    deletedMovementLogs.Add(tableName)
                End If
            Next
            RebuildPipeStockBalanceFromMovement(sqlCn, trans)
            ResetPipePhase2SalesIdentity(sqlCn, trans)
            ' Running numbers are reset inside the same transaction, so a failure also rolls back
            ' the number reset.
            ResetPipePhase2SalesRunningNumber(sqlCn, trans)

            trans.Commit()
            trans = Nothing
            CheckBox_pipe_phase2_sales_clear.Checked = False
            CheckBox_pipe_factory_clear_confirm.Checked = False

            ' Nothing deleted from either the movements or any sales table gives the warning; the
            ' rebuild and resets have still run and are committed at this point.
            If deletedSalesTableCount = 0 AndAlso deletedMovementCount = 0 Then
                M_cd.msg_confirm("ไม่พบข้อมูลขาย Phase 2 Pipe Factory ที่ต้องการล้าง !", "แจ้งเตือน")
            Else
                M_cd.msg_ok("ล้างข้อมูลขาย Phase 2 Pipe Factory สำเร็จ" & vbCrLf &
                            "ล้างเอกสารขาย " & deletedSalesTableCount.ToString() & " ตาราง" & vbCrLf &
                            "ล้าง Stock Movement ของ IV: " & deletedMovementCount.ToString() & " รายการ" & vbCrLf &
                            "คำนวณยอดคงเหลือจาก Stock Movement ที่เหลือแล้ว" & vbCrLf &
                            String.Join(", ", deletedMovementLogs),
                            "สำเร็จ")
            End If

        Catch ex As Exception
            If trans IsNot Nothing Then
                Try
                    trans.Rollback()
                Catch
                End Try
            End If
            M_cd.msg_confirm("ล้างข้อมูลขาย Phase 2 Pipe Factory ไม่สำเร็จ !" & vbCrLf & ex.Message, "แจ้งเตือน")
        Finally
            If trans IsNot Nothing Then trans.Dispose()
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Shared password check for the pipe resets. It reads the stored password for
    ''' M_permiss.Login_username and compares it with a prompted entry. Cancel or an empty entry
    ''' shows a cancel message and returns False; a mismatch warns and returns False.
    ''' </summary>
    Private Function ConfirmCurrentUserPassword() As Boolean
        M_cd.connect()
        Dim pwdCn As SqlClient.SqlConnection = If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2)
        If pwdCn.State <> ConnectionState.Open Then pwdCn.Open()
        Dim pwd As Object
        Using pwdCmd As New SqlClient.SqlCommand("SELECT password FROM tbl_account WHERE Username=@Username", pwdCn)
            pwdCmd.Parameters.AddWithValue("@Username", If(M_permiss.Login_username, ""))
            pwd = pwdCmd.ExecuteScalar()
        End Using
        ' A missing account row or a NULL password becomes "", and because an empty entry is
        ' rejected first, such a user can never pass the check.
        Dim correctPassword As String = If(pwd IsNot Nothing AndAlso Not IsDBNull(pwd), pwd.ToString(), "")
        Dim inputPassword As String = M_gn.PromptPassword("ยืนยันรหัสผ่านของคุณ")

        If String.IsNullOrEmpty(inputPassword) Then
            MessageBox.Show("ยกเลิกการดำเนินการ")
            Return False
        End If

        ' Both sides are plain strings compared with the VB <> operator; no hashing is applied
        ' here.
        If inputPassword <> correctPassword Then
            M_cd.msg_confirm("รหัสผ่านไม่ถูกต้อง", "แจ้งเตือน")
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Runs one statement on the given connection and transaction and returns the affected-row
    ''' count. SqlClient requires a command on a connection with a pending local transaction to
    ''' carry that transaction, or it throws.
    ''' </summary>
    Private Function ExecuteNonQueryInTransaction(commandText As String, activeConnection As SqlClient.SqlConnection, transaction As SqlClient.SqlTransaction, ParamArray parameters() As SqlClient.SqlParameter) As Integer
        Using sqlCommand As New SqlClient.SqlCommand(commandText, activeConnection, transaction)
            ' A call with no extra arguments gives an empty ParamArray, so the Length check skips
            ' AddRange. Each SqlParameter can join only one command, so callers create new
            ' parameters for each call.
            If parameters IsNot Nothing AndAlso parameters.Length > 0 Then sqlCommand.Parameters.AddRange(parameters)
            Return sqlCommand.ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>
    ''' Reseeds the four tables touched by the receive clear; movement and balance may still hold
    ''' rows, and ResetPipeTableIdentity treats those differently from empty tables.
    ''' </summary>
    Private Sub ResetPipeReceiveIdentity(activeConnection As SqlClient.SqlConnection, transaction As SqlClient.SqlTransaction)
        For Each tableName In {"tbl_pipe_stock_movement", "tbl_pipe_stock_balance", "tbl_pipe_receive_item", "tbl_pipe_receive_header"}
            ResetPipeTableIdentity(tableName, activeConnection, transaction)
        Next
    End Sub

    Private Function DeletePipeProductionStockMovement(activeConnection As SqlClient.SqlConnection, transaction As SqlClient.SqlTransaction) As Integer
        Dim paramNames As New List(Of String)()
        Dim params As New List(Of SqlClient.SqlParameter)()
        For index = 0 To PipeProductionDocTypes.Length - 1
            Dim paramName = "@doc_type" & index.ToString()
            paramNames.Add(paramName)
            params.Add(New SqlClient.SqlParameter(paramName, PipeProductionDocTypes(index)))
        Next

        Return ExecuteNonQueryInTransaction(
            "DELETE FROM tbl_pipe_stock_movement WHERE doc_type IN (" & String.Join(",", paramNames) & ")",
            activeConnection,
            transaction,
            params.ToArray())
    End Function

    ''' <summary>
    ''' Replaces tbl_pipe_stock_balance with net totals from tbl_pipe_stock_movement, grouped by
    ''' pipe, warehouse, location and stage. It is called after deletes within the same transaction,
    ''' so it sees the movement rows that remain.
    ''' </summary>
    Private Sub RebuildPipeStockBalanceFromMovement(activeConnection As SqlClient.SqlConnection, transaction As SqlClient.SqlTransaction)
        ExecuteNonQueryInTransaction("DELETE FROM tbl_pipe_stock_balance", activeConnection, transaction)
        ' NULL in and out amounts count as 0. HAVING drops groups where quantity and both weights
        ' all net to zero, e.g. in 10 and out 10 leaves no row, while in 10 and out 3 gives a
        ' balance of 7. Rows with NULL in a grouping column fall into a single group together.
        ExecuteNonQueryInTransaction("
            INSERT INTO tbl_pipe_stock_balance
            (
                pipe_id,
                warehouse_id,
                location_id,
                pipe_stage,
                quantity_balance,
                weight_balance_std,
                weight_balance_actual,
                updated_at
            )
            SELECT
                pipe_id,
                warehouse_id,
                location_id,
                pipe_stage,
                SUM(ISNULL(quantity_in, 0) - ISNULL(quantity_out, 0)) AS quantity_balance,
                SUM(ISNULL(weight_in_std, 0) - ISNULL(weight_out_std, 0)) AS weight_balance_std,
                SUM(ISNULL(weight_in_actual, 0) - ISNULL(weight_out_actual, 0)) AS weight_balance_actual,
                GETDATE()
            FROM tbl_pipe_stock_movement
            GROUP BY pipe_id, warehouse_id, location_id, pipe_stage
            HAVING
                SUM(ISNULL(quantity_in, 0) - ISNULL(quantity_out, 0)) <> 0
                OR SUM(ISNULL(weight_in_std, 0) - ISNULL(weight_out_std, 0)) <> 0
                OR SUM(ISNULL(weight_in_actual, 0) - ISNULL(weight_out_actual, 0)) <> 0
        ", activeConnection, transaction)
    End Sub

    ''' <summary>
    ''' Reseeds every table the production clear touches, plus movement and balance, which usually
    ''' still hold other rows.
    ''' </summary>
    Private Sub ResetPipeProductionIdentity(activeConnection As SqlClient.SqlConnection, transaction As SqlClient.SqlTransaction)
        For Each tableName In {
            "tbl_pipe_stock_movement",
            "tbl_pipe_customer_order_header",
            "tbl_pipe_customer_order_item",
            "tbl_pipe_production_header",
            "tbl_pipe_production_input",
            "tbl_pipe_production_output",
            "tbl_pipe_production_roll_spec",
            "tbl_pipe_production_roll_step",
            "tbl_pipe_stock_adjust_header",
            "tbl_pipe_stock_adjust_item",
            "tbl_pipe_stock_balance"
        }
            ResetPipeTableIdentity(tableName, activeConnection, transaction)
        Next
    End Sub

    ''' <summary>
    ''' Copies the field list so the extra movement and balance names are never added to
    ''' PipePhase2SalesTables itself.
    ''' </summary>
    Private Sub ResetPipePhase2SalesIdentity(activeConnection As SqlClient.SqlConnection, transaction As SqlClient.SqlTransaction)
        Dim tableNames As New List(Of String)(PipePhase2SalesTables)
        tableNames.Add("tbl_pipe_stock_movement")
        tableNames.Add("tbl_pipe_stock_balance")

        For Each tableName In tableNames
            ResetPipeTableIdentity(tableName, activeConnection, transaction)
        Next
    End Sub

    ''' <summary>
    ''' Resets the numbering sources for sales documents so numbering starts over after the clear,
    ''' all within the caller's transaction.
    ''' </summary>
    Private Sub ResetPipePhase2SalesRunningNumber(activeConnection As SqlClient.SqlConnection, transaction As SqlClient.SqlTransaction)
        ' เอกสารขาย Pipe Phase2 ที่รันเลขอัตโนมัติผ่าน tbl_bill_running และ IV
        ' ใช้ประวัติเดิมที่เลือกไว้ใน tbl_pipe_iv_number_control เพื่อเป็นตัวกันเลขซ้ำหลังล้างข้อมูล
        Call M_pipe_global.ResetPipeBillingNumberControl(activeConnection, transaction)
        Call M_pipe_global.ResetPipeReceiptNumberControl(activeConnection, transaction)

        ' Headers only: these are the table_name keys in tbl_bill_running for the five sales
        ' document types.
        Dim salesRunningTables As String() = {
            "tbl_pipe_quotation_header",
            "tbl_pipe_sale_header",
            "tbl_pipe_iv_header",
            "tbl_pipe_billing_header",
            "tbl_pipe_receipt_header"
        }

        For Each tableName In salesRunningTables
            ExecuteNonQueryInTransaction(
                "UPDATE tbl_bill_running SET last_number = 0 WHERE table_name = @table_name",
                activeConnection,
                transaction,
                New SqlClient.SqlParameter("@table_name", tableName))
        Next

        ' Has no WHERE clause, so every row of tbl_pipe_iv_number_control gets high_water_number
        ' set back to its own legacy_last_number.
        ExecuteNonQueryInTransaction(
            "UPDATE tbl_pipe_iv_number_control SET high_water_number = legacy_last_number, updated_at = GETDATE()",
            activeConnection,
            transaction)
    End Sub

    ''' <summary>
    ''' Reseeds one dbo table only if it has an identity column; a missing table gives a NULL object
    ''' id, which fails the TableHasIdentity test and skips the whole batch.
    ''' </summary>
    Private Sub ResetPipeTableIdentity(tableName As String, activeConnection As SqlClient.SqlConnection, transaction As SqlClient.SqlTransaction)
        ' ถ้าตารางที่ล้างมีคอลัมน์ IDENTITY ต้อง Reseed ทุกครั้ง กันเบอร์ต่อคิวค้าง
        ' แบบเริ่มระบบใหม่ เช่น ลบ id 1-10 แล้ว seed เดิม/next_value เดิม ทำให้เบอร์ถัดไปเริ่มจาก 11 ได้
        Dim safeTableName As String = tableName.Replace("]", "]]")
        ' A non-empty table gets RESEED with no value, leaving SQL Server to set the counter from
        ' the rows present. An empty table that has issued values is set to seed minus increment,
        ' so the next insert gets the seed: seed 1 with increment 1 reseeds to 0 and the next id
        ' is 1; seed 100 with increment 5 reseeds to 95 and the next id is 100. A table that has
        ' never issued a value (last_value NULL) is left alone, because its first insert already
        ' uses the seed.
        Dim commandText As String =
            "
            DECLARE @object_id INT = OBJECT_ID(N'[dbo].[" & safeTableName & "]');

            IF OBJECTPROPERTY(@object_id, 'TableHasIdentity') = 1
            BEGIN
                IF EXISTS (SELECT 1 FROM [dbo].[" & safeTableName & "])
                    DBCC CHECKIDENT ('[dbo].[" & safeTableName & "]', RESEED)
                ELSE
                BEGIN
                    IF EXISTS (
                        SELECT 1
                        FROM sys.identity_columns
                        WHERE object_id = @object_id
                          AND last_value IS NOT NULL
                    )
                    BEGIN
                        DECLARE @next_seed NUMERIC(38, 0);

                        SELECT @next_seed = CONVERT(NUMERIC(38, 0), seed_value) - CONVERT(NUMERIC(38, 0), increment_value)
                        FROM sys.identity_columns
                        WHERE object_id = @object_id;

                        DBCC CHECKIDENT ('[dbo].[" & safeTableName & "]', RESEED, @next_seed)
                    END
                END
            END"
        ' Runs as a single batch inside the caller's transaction, so a rollback also undoes the
        ' reseed.
        ExecuteNonQueryInTransaction(commandText, activeConnection, transaction)
    End Sub
#End Region
End Class
