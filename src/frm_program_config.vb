' Runs a settings screen with four jobs. It picks an image size preset kept in user settings, and
' it keeps image and video limits in TB_Project and tb_Setting. It clears whole groups of
' transaction tables for each business area, and it deletes inspection image files within a date
' range. It also edits tbl_program_config rows in a grid. Every database step goes through the
' shared M_cd object, whose Sql and cmd members each method overwrites, so a query must be set and
' run before the next one is built. Destructive actions need three steps: tick the master checkbox
' to enable the group boxes, tick the group's checkbox to enable its button, then answer Yes to a
' dialog.
Imports System.ComponentModel
Imports System.Data.SqlClient

Public Class frm_program_config


    Private isInserting As Boolean = False
    ''' <summary>
    ''' Load order matters. The grid columns must be set up before Get_Data_To_GridView1 fills them
    ''' by index. The inspection date range defaults from the first day of the month two years back
    ''' to the last day of the same month one year back: from today in month M of year Y, it runs
    ''' from the 1st of M in Y-2 to the end of M in Y-1.
    ''' </summary>
    Private Sub frm_Programsetting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today.AddYears(-2))
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today.AddYears(-1))

        ' Sets the switch and its group box to off together, so the value group stays locked until
        ' the user turns the switch on.
        ToggleSwitch1.IsOn = False
        GroupBox_Set_value.Enabled = False
        Get_value_Size_img()
        ApplyTabPermissions()
        ' Loads up to 100 distinct categories, sorted, into the filter combo through the M_cd
        ' helper.
        M_cd.Sql = "select Distinct TOP(100) config_category from tbl_program_config Order by config_category ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_category_menu)
        ' "ทั้งหมด" is the sentinel for no category filter. Get_Data_To_GridView1 compares the
        ' combo text to this exact string, so both places must use the same text.
        Combo_category_menu.Items.Add("ทั้งหมด")
        Combo_category_menu.Text = "ทั้งหมด"

        ' Grid columns are addressed by position throughout the form: 0 is config_id, 2 the
        ' running number, 3 category, 4 key, 5 description, 6 value, 7 updated_by and 8 the
        ' formatted update time. Reordering the designer columns would break the fill, insert,
        ' edit and bulk-update code.
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            'ซ่อนคอลัมน์
            .Columns(0).Visible = False

            .Columns(1).Width = 30
            .Columns(1).Visible = False
            ' Column 1 is shown only to users holding the chk_46 permission.
            If M_permiss.HasPermission("chk_46") = True Then
                .Columns(1).Visible = True
            End If
            .Columns(2).Width = 40
            .Columns(5).Width = 400
            .Columns(6).Width = 60
            .Columns(7).Visible = False
            .Columns(8).Visible = False
        End With
        Get_Data_To_GridView1()

    End Sub
    ' ซ่อน Tab ถ้าไม่มี Permission
    Private Sub ApplyTabPermissions()
        ' Users without chk_45 lose both tab pages. The check runs only at load, so a permission
        ' change takes effect the next time the form opens.
        If Not M_permiss.HasPermission("chk_45") Then
            XtraTabControl1.TabPages.Remove(XtraTabPage3)
            XtraTabControl1.TabPages.Remove(XtraTabPage4)
        End If
    End Sub
    Private Sub frm_Programsetting_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Unchecking the master box runs its CheckedChanged handler, which disables every delete
        ' group and clears their checkboxes. The form therefore never keeps delete buttons armed
        ' across a close.
        CheckBox_Opengroup_Delete.Checked = False
    End Sub

    Private Sub ToggleSwitch1_EditValueChanged(sender As Object, e As EventArgs) Handles ToggleSwitch1.EditValueChanged
        Color_Swit_ON_OFF()
    End Sub
    ''' <summary>
    ''' Green with the value group enabled when on, red with it disabled when off. Called from the
    ''' switch's EditValueChanged handler.
    ''' </summary>
    Private Sub Color_Swit_ON_OFF()
        If ToggleSwitch1.IsOn = True Then
            ToggleSwitch1.ForeColor = Color.Green
            GroupBox_Set_value.Enabled = True
        ElseIf ToggleSwitch1.IsOn = False Then
            ToggleSwitch1.ForeColor = Color.Red
            GroupBox_Set_value.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Fills the three size presets and selects the one whose width matches the stored setting. A
    ''' stored width other than 640, 800 or 1024 leaves the combo text unchanged. It then loads the
    ''' limits from the first TB_Project row (skipped when that table is empty) and from tb_Setting.
    ''' It is called at load and again after a save, so the controls show what the database now
    ''' holds.
    ''' </summary>
    Private Sub Get_value_Size_img()
        Combo_SizeImage.Items.Clear()
        Combo_SizeImage.Items.Add("640 x 480")
        Combo_SizeImage.Items.Add("800 x 600")
        Combo_SizeImage.Items.Add("1024 x 768")

        If My.Settings.SizeImage_Width = 640 Then
            Combo_SizeImage.Text = "640 x 480"
        ElseIf My.Settings.SizeImage_Width = 800 Then
            Combo_SizeImage.Text = "800 x 600"
        ElseIf My.Settings.SizeImage_Width = 1024 Then
            Combo_SizeImage.Text = "1024 x 768"
        End If
        ' -----
        Dim Sql As String
        Sql = String.Format("SELECT TOP(1) PJ_Limit_image,PJ_Limit_video,PJ_videoMaxziseMB from TB_Project")
        M_cd.Sql = Sql
        Dim dt_PJ As DataTable = M_cd.cmd_excuteTeDataTable()
        If dt_PJ.Rows.Count > 0 Then
            ' NumericUpDown.Value throws ArgumentOutOfRangeException for values outside the
            ' control's Minimum and Maximum, so stored limits must lie within the designer ranges.
            Numeric_MaximumImage.Value = CInt(dt_PJ.Rows(0)("PJ_Limit_image"))
            Numeric_MaximunVideo.Value = CInt(dt_PJ.Rows(0)("PJ_Limit_video"))
            Numeric_Maximum_MB.Value = CInt(dt_PJ.Rows(0)("PJ_videoMaxziseMB"))
        End If

        '  getvalue LimitImage_inspection
        Dim SqlS As String
        SqlS = String.Format("SELECT * from tb_Setting")
        M_cd.Sql = SqlS
        Dim dt_config As DataTable = M_cd.cmd_excuteTeDataTable()
        ' Reads row 0 without checking the row count. tb_Setting must contain at least one row, or
        ' opening the form fails here.
        Numeric_MaximumImage_inspection.Value = CInt(dt_config.Rows(0)("LimitImage_inspection"))
        txt_server_name_img.Text = dt_config.Rows(0)("imgto_servername").ToString

    End Sub
    ''' <summary>
    ''' Saves in a fixed order: user settings first, then tb_Setting, then TB_Project. An early exit
    ''' on a failed update leaves the earlier steps already saved. Neither UPDATE has a WHERE
    ''' clause, so every row of each table receives the same values.
    ''' </summary>
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If M_cd.confirm("คุณต้องการบันทึกการตั้งค่าขนาดรูปภาพ! ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor
        ' Matches the combo text exactly against the three preset strings. Any other text leaves
        ' width and height unchanged, but My.Settings.Save still runs.
        If Combo_SizeImage.Text = "640 x 480" Then
            My.Settings.SizeImage_Width = 640
            My.Settings.SizeImage_Height = 480

        ElseIf Combo_SizeImage.Text = "800 x 600" Then
            My.Settings.SizeImage_Width = 800
            My.Settings.SizeImage_Height = 600

        ElseIf Combo_SizeImage.Text = "1024 x 768" Then
            My.Settings.SizeImage_Width = 1024
            My.Settings.SizeImage_Height = 768
        End If
        My.Settings.Save()

        '  แก้ไข tb_Setting
        M_cd.connect()
        M_cd.Sql = "Update tb_Setting Set LimitImage_inspection=@LimitImage_inspection, imgto_servername=@imgto_servername"
        ' Connection choice used throughout the form: an empty Swicht_ConnectionString_Control
        ' setting selects Cn, and anything else selects Cn2.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("LimitImage_inspection", Numeric_MaximumImage_inspection.Value)
        M_cd.cmd.Parameters.AddWithValue("imgto_servername", txt_server_name_img.Text)
        ' Zero affected rows means tb_Setting is empty. The method stops before touching
        ' TB_Project.
        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_confirm("แก้ไขการตั้งค่าขนาดรูปภาพ LimitImage_inspection ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        End If


        'แก้ไข TB_Project
        M_cd.connect()
        M_cd.Sql = "Update TB_Project Set 
                PJ_Limit_image=@PJ_Limit_image,
                PJ_Limit_video=@PJ_Limit_video,
                PJ_videoMaxziseMB=@PJ_videoMaxziseMB
               "
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("PJ_Limit_image", Numeric_MaximumImage.Value)
        M_cd.cmd.Parameters.AddWithValue("PJ_Limit_video", Numeric_MaximunVideo.Value)
        M_cd.cmd.Parameters.AddWithValue("PJ_videoMaxziseMB", Numeric_Maximum_MB.Value)
        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_confirm("แก้ไขการตั้งค่าขนาดรูปภาพ ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        End If
        ' Reloads the controls from the database so they reflect what was actually stored.
        Get_value_Size_img()
        M_cd.msg_ok("บันทึกข้อมูลการตั้งค่าขนาดรูปภาพ สำเร็จ", "สำเร็จ")
    End Sub
    ''' <summary>
    ''' Double-clicking fills in a default image server base address that the user can then edit and
    ''' save.
    ''' </summary>
    Private Sub txt_server_name_img_DoubleClick(sender As Object, e As EventArgs) Handles txt_server_name_img.DoubleClick
        txt_server_name_img.Text = "https://images.example/project/"
    End Sub
    '---------
    Private Sub CheckBox_Opengroup_Delete_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_Opengroup_Delete.CheckedChanged
        ' When unchecked, all six group boxes are disabled and their confirmation checkboxes are
        ' cleared. Those checkboxes' handlers then disable the delete buttons, so each button must
        ' be re-armed by ticking again.
        If CheckBox_Opengroup_Delete.Checked = True Then
            GroupBox1.Enabled = True
            GroupBox2.Enabled = True
            GroupBox3_Claim.Enabled = True
            GroupBox4_Saraly.Enabled = True
            GroupBox5_Loan.Enabled = True
            GroupBox6_budget.Enabled = True
        Else
            GroupBox1.Enabled = False
            GroupBox2.Enabled = False
            GroupBox3_Claim.Enabled = False
            GroupBox4_Saraly.Enabled = False
            GroupBox5_Loan.Enabled = False
            GroupBox6_budget.Enabled = False

            CheckBox1_Bil.Checked = False
            CheckBox2_Bil_Money_RCV.Checked = False
            CheckBox3_Bil_Claim.Checked = False
            CheckBox4_Bil_Saraly.Checked = False
            CheckBox5_Loan.Checked = False
            CheckBox6_budget.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' For each name, counts the rows and acts only on non-empty tables. It deletes all rows,
    ''' resets the identity seed if the table has an identity column, and zeroes last_number in
    ''' tbl_bill_running for that table name. It returns how many tables were cleared and their
    ''' names. For example, if 3 of 12 listed tables hold rows, the result is (3, those three
    ''' names). Empty tables are not counted, so a zero count means nothing was deleted. Names are
    ''' placed straight into the SQL text, so callers pass fixed literal arrays.
    ''' </summary>
    Private Function ClearTables(tablesToClear As String()) As (Integer, List(Of String))
        Dim deletedCount As Integer = 0
        Dim deletedTables As New List(Of String)()

        For Each tableName In tablesToClear
            M_cd.Sql = "SELECT COUNT(*) FROM " & tableName
            ' Relies on cmd_excuteScalar returning the COUNT(*) value as a number comparable with
            ' 0.
            If M_cd.cmd_excuteScalar() > 0 Then

                M_cd.Sql = "DELETE FROM " & tableName
                M_cd.cmd_excuteNonquery()
                deletedCount += 1
                deletedTables.Add(tableName)

                ' sys.columns with is_identity = 1 returns a row only when the table has an
                ' identity column. Without one, DBCC CHECKIDENT would raise an error.
                M_cd.Sql = "SELECT 1 FROM sys.columns WHERE object_id = OBJECT_ID('" & tableName & "') AND is_identity = 1"
                If M_cd.cmd_excuteScalar() > 0 Then
                    ' On SQL Server, reseeding to 0 a table that has held rows makes the next
                    ' inserted identity 1, given an increment of 1.
                    M_cd.Sql = "DBCC CHECKIDENT ('" & tableName & "', RESEED, 0)"
                    M_cd.cmd_excuteNonquery()
                End If

                ' Restarts the document running number for this table. If tbl_bill_running has no
                ' row with this name, the UPDATE simply affects nothing.
                M_cd.Sql = "UPDATE tbl_bill_running SET last_number = 0 WHERE table_name='" & tableName & "'"
                M_cd.cmd_excuteNonquery()
            End If
        Next

        Return (deletedCount, deletedTables)
    End Function
    ''' <summary>
    ''' Clears the purchasing, payables and cash documents. The confirmation checkbox is checked
    ''' again here as well as gating the button's Enabled state. Clearing this group also empties
    ''' tbl_MR_Header, which Btm_Delete_budget_Click requires to be empty.
    ''' </summary>
    Private Sub Btn_Delete1_Click(sender As Object, e As EventArgs) Handles Btn_Delete1.Click
        If Not CheckBox1_Bil.Checked Then
            M_cd.msg_confirm("กรุณาติกยืนยันการลบ !", "แจ้งเตือน")
            Exit Sub
        End If
        Dim message As String = "คุณต้องการลบ:" & vbNewLine &
                            "1. ใบเบิกวัสดุ MR" & vbNewLine &
                            "2. ใบขอซื้อ PR" & vbNewLine &
                            "3. ใบสั่งซื้อ PO" & vbNewLine &
                            "4. ใบรับเข้า GRN" & vbNewLine &
                            "5. ใบแจ้งหนี้จากเจ้าหนี้ APINV" & vbNewLine &
                            "6. ใบชำระหนี้ PM" & vbNewLine & vbNewLine &
                            "คุณต้องการล้างข้อมูลทั้งหมด ใช่หรือไม่ ?"

        ' Only an explicit No cancels. Any other result continues to the delete.
        If MsgBox(message, vbQuestion + vbYesNo, "ยืนยันการลบข้อมูล") = vbNo Then
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor

        Dim tablesToClear As String() = {
            "tbl_payment_item", "tbl_payment_header",
            "tbl_invoice_item_ap", "tbl_invoice_Header_ap",
            "tbl_PO_item", "tbl_PO_Header",
            "tbl_MR_item", "tbl_MR_Header",
            "tbl_cash_expense_detail", "tbl_cash_income_detail",
            "tbl_cash_expense_header", "tbl_cash_income_header"
        }

        Dim result As (Integer, List(Of String)) = ClearTables(tablesToClear)
        Dim deletedCount As Integer = result.Item1
        Dim deletedTables As List(Of String) = result.Item2

        ' On success, unchecking the master box locks every delete group again, so a second delete
        ' needs the full arming sequence.
        If deletedCount > 0 Then
            M_cd.msg_ok("ลบข้อมูลสำเร็จทั้งหมด " & deletedCount & " ตาราง: " & String.Join(", ", deletedTables), "สำเร็จ")
            CheckBox_Opengroup_Delete.Checked = False
        Else
            M_cd.msg_confirm("ไม่พบรายการข้อมูลที่ต้องการลบ !", "แจ้งเตือน")
        End If
    End Sub

    Private Sub CheckBox2_Bil_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1_Bil.CheckedChanged
        If CheckBox1_Bil.Checked = True Then
            Btn_Delete1.Enabled = True
        Else
            Btn_Delete1.Enabled = False
        End If
    End Sub
    Private Sub CheckBox4_Bil_Money_RCV_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2_Bil_Money_RCV.CheckedChanged
        If CheckBox2_Bil_Money_RCV.Checked = True Then
            Btn_Delete_Bil_Money_RCV.Enabled = True
        Else
            Btn_Delete_Bil_Money_RCV.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Before clearing the sales, receipt and reservation tables, sets H_Status of every TB_Home
    ''' row to "ก่อสร้าง". The tables are cleared only when that update touched at least one row.
    ''' With TB_Home empty, nothing is deleted and no message is shown. Any exception in this
    ''' sequence is reported with its message rather than propagated.
    ''' </summary>
    Private Sub Btn_Delete_Bil_Money_RCV_Click(sender As Object, e As EventArgs) Handles Btn_Delete_Bil_Money_RCV.Click
        If Not CheckBox2_Bil_Money_RCV.Checked Then
            M_cd.msg_confirm("กรุณาติกยืนยันการลบ !", "แจ้งเตือน")
            Exit Sub
        End If

        Dim message As String = "คุณต้องการลบ:" & vbNewLine &
                                "1. ใบเสร็จรับเงิน RC" & vbNewLine &
                                "2. ใบปิดการขาย SC" & vbNewLine &
                                "3. ใบสัญญาซิ้ขาย SA " & vbNewLine &
                                "4. รายการชำระงวด " & vbNewLine &
                                "5. ใบจอง " & vbNewLine &
                                "6. รายการของแถม " & vbNewLine & vbNewLine &
                                "คุณต้องการล้างข้อมูลทั้งหมด ใช่หรือไม่ ?"

        If MsgBox(message, vbQuestion + vbYesNo, "ยืนยันการลบข้อมูล") = vbNo Then
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor
        M_cd.connect()
        Try
            M_cd.Sql = "Update TB_Home Set H_Status=@H_Status"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If
            M_cd.cmd.Parameters.Clear()
            M_cd.cmd.Parameters.AddWithValue("H_Status", "ก่อสร้าง")
            ' The house-status reset acts as the gate for the table clearing below.
            If M_cd.cmd.ExecuteNonQuery > 0 Then


                Cursor.Current = Cursors.WaitCursor
                Dim tablesToClear As String() = {
                    "tbl_receipt", "tbl_receipt_detail",
                    "TB_Home_Sale", "TB_Purchase_agreement",
                    "TB_Purchase_Extra_Free", "TB_Purchase_numofpay",
                    "TB_Reservation"
                }

                Dim result As (Integer, List(Of String)) = ClearTables(tablesToClear)
                Dim deletedCount As Integer = result.Item1
                Dim deletedTables As List(Of String) = result.Item2

                If deletedCount > 0 Then
                    M_cd.msg_ok("ลบข้อมูลสำเร็จทั้งหมด " & deletedCount & " ตาราง: " & String.Join(", ", deletedTables), "สำเร็จ")
                    CheckBox_Opengroup_Delete.Checked = False
                Else
                    M_cd.msg_confirm("ไม่พบรายการข้อมูลที่ต้องการลบ !", "แจ้งเตือน")
                End If
            End If
        Catch ex As Exception
            M_cd.msg_confirm("ผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    Private Sub CheckBox3_Bil_Claim_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3_Bil_Claim.CheckedChanged
        If CheckBox3_Bil_Claim.Checked = True Then
            Btm_Delete_Claim.Enabled = True
        Else
            Btm_Delete_Claim.Enabled = False
        End If
    End Sub
    Private Sub CheckBox4_Bil_Saraly_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4_Bil_Saraly.CheckedChanged
        If CheckBox4_Bil_Saraly.Checked = True Then
            Btm_Delete_Saraly.Enabled = True
        Else
            Btm_Delete_Saraly.Enabled = False
        End If
    End Sub
    Private Sub CheckBox5_Loan_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5_Loan.CheckedChanged
        If CheckBox5_Loan.Checked = True Then
            Btm_Delete_Loan.Enabled = True
        Else
            Btm_Delete_Loan.Enabled = False
        End If
    End Sub
    Private Sub CheckBox6_budget_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox6_budget.CheckedChanged
        If CheckBox6_budget.Checked = True Then
            Btm_Delete_budget.Enabled = True
        Else
            Btm_Delete_budget.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Clears the repair notice and claim tables, each with its detail table, after the same
    ''' checkbox and dialog confirmations.
    ''' </summary>
    Private Sub Btm_Delete_Claim_Click(sender As Object, e As EventArgs) Handles Btm_Delete_Claim.Click
        If Not CheckBox3_Bil_Claim.Checked Then
            M_cd.msg_confirm("กรุณาติกยืนยันการลบ !", "แจ้งเตือน")
            Exit Sub
        End If

        Dim message As String = "คุณต้องการลบ:" & vbNewLine &
                                "1. ใบแจ้งซ่อม " & vbNewLine &
                                "2. ใบเคลม " & vbNewLine & vbNewLine &
                                "คุณต้องการล้างข้อมูลทั้งหมด ใช่หรือไม่ ?"

        If MsgBox(message, vbQuestion + vbYesNo, "ยืนยันการลบข้อมูล") = vbNo Then
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor
        Dim tablesToClear As String() = {
                "TB_infrom", "TB_infrom_detail",
                "TB_Claim", "TB_Claim_Sub"
            }

        Dim result As (Integer, List(Of String)) = ClearTables(tablesToClear)
        Dim deletedCount As Integer = result.Item1
        Dim deletedTables As List(Of String) = result.Item2

        If deletedCount > 0 Then
            M_cd.msg_ok("ลบข้อมูลสำเร็จทั้งหมด " & deletedCount & " ตาราง: " & String.Join(", ", deletedTables), "สำเร็จ")
            CheckBox_Opengroup_Delete.Checked = False
        Else
            M_cd.msg_confirm("ไม่พบรายการข้อมูลที่ต้องการลบ !", "แจ้งเตือน")
        End If
    End Sub

    ''' <summary>
    ''' Clears the salary slip header and detail tables after the checkbox and dialog confirmations.
    ''' </summary>
    Private Sub Btm_Delete_Saraly_Click(sender As Object, e As EventArgs) Handles Btm_Delete_Saraly.Click

        If Not CheckBox4_Bil_Saraly.Checked Then
            M_cd.msg_confirm("กรุณาติกยืนยันการลบ !", "แจ้งเตือน")
            Exit Sub
        End If

        Dim message As String = "คุณต้องการลบ:" & vbNewLine &
                                "1. ใบสลิปเงินเดือน " & vbNewLine & vbNewLine &
                                "คุณต้องการล้างข้อมูลทั้งหมด ใช่หรือไม่ ?"

        If MsgBox(message, vbQuestion + vbYesNo, "ยืนยันการลบข้อมูล") = vbNo Then
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor
        Dim tablesToClear As String() = {
                "TB_Emproyee_salary_bil", "TB_Emproyee_salary_sub"
            }

        Dim result As (Integer, List(Of String)) = ClearTables(tablesToClear)
        Dim deletedCount As Integer = result.Item1
        Dim deletedTables As List(Of String) = result.Item2
        If deletedCount > 0 Then
            M_cd.msg_ok("ลบข้อมูลสำเร็จทั้งหมด " & deletedCount & " ตาราง: " & String.Join(", ", deletedTables), "สำเร็จ")
            CheckBox_Opengroup_Delete.Checked = False
        Else
            M_cd.msg_confirm("ไม่พบรายการข้อมูลที่ต้องการลบ !", "แจ้งเตือน")
        End If
    End Sub

    ''' <summary>
    ''' Clears loan payments and loan contracts through ClearTables after the checkbox and dialog
    ''' confirmations.
    ''' </summary>
    Private Sub Btm_Delete_Loan_Click(sender As Object, e As EventArgs) Handles Btm_Delete_Loan.Click
        If Not CheckBox5_Loan.Checked Then
            M_cd.msg_confirm("กรุณาติกยืนยันการลบ !", "แจ้งเตือน")
            Exit Sub
        End If

        Dim message As String = "คุณต้องการลบ:" & vbNewLine &
                                "1. ใบสัญญาเงินกู้ " & vbNewLine & vbNewLine &
                                "คุณต้องการล้างข้อมูลทั้งหมด ใช่หรือไม่ ?"

        If MsgBox(message, vbQuestion + vbYesNo, "ยืนยันการลบข้อมูล") = vbNo Then
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor

        Dim tablesToClear As String() = {"tbl_loan_payment", "tbl_loan_contract"}
        Dim result As (Integer, List(Of String)) = ClearTables(tablesToClear)
        Dim deletedCount As Integer = result.Item1
        Dim deletedTables As List(Of String) = result.Item2

        If deletedCount > 0 Then
            M_cd.msg_ok("ลบข้อมูลสำเร็จทั้งหมด " & deletedCount & " ตาราง: " & String.Join(", ", deletedTables), "สำเร็จ")
            CheckBox_Opengroup_Delete.Checked = False
        Else
            M_cd.msg_confirm("ไม่พบรายการข้อมูลที่ต้องการลบ !", "แจ้งเตือน")
        End If
    End Sub

    ''' <summary>
    ''' Refuses to run while tbl_MR_Header still has rows, because budget rows must not be removed
    ''' while material requisitions remain. Clearing the MR group with Btn_Delete1 first empties
    ''' that table. The check happens before the checkbox test, so the warning appears even when the
    ''' box is unticked.
    ''' </summary>
    Private Sub Btm_Delete_budget_Click(sender As Object, e As EventArgs) Handles Btm_Delete_budget.Click
        '  CHECK TABLE IN TBL_MR_Header 
        M_cd.Sql = "SELECT COUNT(*) FROM tbl_MR_Header"
        If M_cd.cmd_excuteScalar() > 0 Then
            M_cd.msg_confirm("ยังมีรายการเบิกวัสดุประจำตัวบ้านค้างอยู่ ไม่สามารถดำเนินการลบได้ !", "แจ้งเตือน")
            Exit Sub
        End If

        If Not CheckBox6_budget.Checked Then
            M_cd.msg_confirm("กรุณาติกยืนยันการลบ !", "แจ้งเตือน")
            Exit Sub
        End If

        Dim message As String = "คุณต้องการลบ:" & vbNewLine &
                                "1. รายการงบประมาณประจำตัวบ้าน " & vbNewLine & vbNewLine &
                                "คุณต้องการล้างข้อมูลทั้งหมด ใช่หรือไม่ ?"

        If MsgBox(message, vbQuestion + vbYesNo, "ยืนยันการลบข้อมูล") = vbNo Then
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor

        Dim tablesToClear As String() = {"tbl_home_budget"}
        Dim result As (Integer, List(Of String)) = ClearTables(tablesToClear)
        Dim deletedCount As Integer = result.Item1
        Dim deletedTables As List(Of String) = result.Item2

        If deletedCount > 0 Then
            M_cd.msg_ok("ลบข้อมูลสำเร็จทั้งหมด " & deletedCount & " ตาราง: " & String.Join(", ", deletedTables), "สำเร็จ")
            CheckBox_Opengroup_Delete.Checked = False
        Else
            M_cd.msg_confirm("ไม่พบรายการข้อมูลที่ต้องการลบ !", "แจ้งเตือน")
        End If
    End Sub


    ''' <summary>
    ''' This checkbox gates the inspection image group. Unchecking it also clears the inner delete
    ''' checkbox, which disables the delete button.
    ''' </summary>
    Private Sub CheckBox_Open_confirm_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_Open_confirm.CheckedChanged
        If CheckBox_Open_confirm.Checked = True Then
            GroupBox_inspection_home.Enabled = True
        Else
            GroupBox_inspection_home.Enabled = False
            CheckBox_inspection_pictur_delete.Checked = False
        End If
    End Sub

    Private Sub CheckBox_inspection_pictur_delete_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_inspection_pictur_delete.CheckedChanged
        If CheckBox_inspection_pictur_delete.Checked = True Then
            btn_inspection_pictur_delete.Enabled = True
        Else
            btn_inspection_pictur_delete.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Selects one row per image of every inspection dated within the two pickers' range, with both
    ''' bounds passed through M_gn.GetdateStart. The confirmation shows the count, even when it is
    ''' zero. After Yes, each image_path goes to the local or server delete helper according to the
    ''' connection setting. No SQL here removes the image rows themselves.
    ''' </summary>
    Private Sub btn_inspection_pictur_delete_Click(sender As Object, e As EventArgs) Handles btn_inspection_pictur_delete.Click
        Dim rowCount As Integer = 0
        Dim deletedCount As Integer = 0
        Dim Sql As String

        Sql = String.Format("SELECT 
            Tis.inspection_id, Tis.inspection_date, 
            Timg.image_path 
            FROM TB_Home_inspection Tis 
            INNER JOIN TB_Home_inspection_images Timg ON Tis.inspection_id=Timg.inspection_id
            WHERE Tis.inspection_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'
        ")
        M_cd.Sql = Sql
        Dim dt_del As DataTable = M_cd.cmd_excuteTeDataTable()
        rowCount = dt_del.Rows.Count
        If M_cd.confirm("มีจำนวน ( " & rowCount & " ) รายการ " & vbNewLine & " คุณต้องการลบรูปภาพในใบตรวจสอบก่อนส่งมอบบ้าน ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If


        Cursor.Current = Cursors.WaitCursor

        If dt_del.Rows.Count > 0 Then

            For i As Integer = 0 To dt_del.Rows.Count - 1
                Dim imgpath As String = dt_del.Rows(i)("image_path").ToString()

                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    M_upload_image_videos.DeleteImageMediaFile_Local(imgpath, Nothing)
                Else
                    M_upload_image_videos.DeleteImage_Server(imgpath)
                End If
                ' Counts helper calls made, not confirmed deletions. With 25 selected rows, the
                ' message reports 25.
                deletedCount += 1

            Next
        Else
            M_cd.msg_confirm("ไม่พบจำนวนรายการที่ต้องการลบ !", "แจ้งเตือน")
            Exit Sub
        End If

        If deletedCount > 0 Then
            M_cd.msg_ok("ลบจำนวน ( " & deletedCount & "รายการได้สำเร็จ ", "สำเร็จ")
            CheckBox_inspection_pictur_delete.Checked = False

        End If
    End Sub

    ''' <summary>
    ''' The Focused check ignores selection changes made by code, such as load setting the combo
    ''' text. The load already ends with its own grid refresh.
    ''' </summary>
    Private Sub Combo_category_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_category_menu.SelectedIndexChanged
        If Combo_category_menu.Focused = True Then Get_Data_To_GridView1()
    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Handled suppresses the Enter character so the key only triggers the search.
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub

    ''' <summary>
    ''' Places the caller's WHERE condition into a fixed column list. The condition holds only
    ''' parameter names, so user text never enters the SQL string. FORMAT with the 'TH' culture
    ''' renders updated_at as text for grid column 8.
    ''' </summary>
    Private Function GetSqlQuery(condition As String) As String
        Dim query As String = String.Format("
        select 
	        config_id,
	        config_key,
	        config_category,
	        config_description,
	        config_value,
	        updated_by,
	        FORMAT(updated_at,'dd MMM yy :H:mm','TH')AS updated_atTH
        from tbl_program_config
        WHERE {0};
        ", condition)
        Return query
    End Function
    ''' <summary>
    ''' Searches key, category and description with one LIKE parameter wrapped in wildcards: typing
    ''' img becomes "%img%". A category equality filter is added unless the combo shows "ทั้งหมด".
    ''' The result is copied into the grid cell by cell, with a 1-based running number in column 2.
    ''' The bulk update button is enabled only when rows came back.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        Cursor.Current = Cursors.WaitCursor
        With DataGridView1
            ' Input is passed through M_gn.CleanTextinput before becoming the search parameter.
            Dim searchText As String = M_gn.CleanTextinput(txt_Search.Text)

            Dim condition As String = " 
            (config_key LIKE @search OR 
            config_category LIKE @search OR 
            config_description LIKE @search)"

            Dim filterCategory As Boolean = Combo_category_menu.Text <> "ทั้งหมด"
            If filterCategory Then
                condition &= " AND config_category = @config_category"
            End If
            M_cd.connect()
            M_cd.Sql = GetSqlQuery(condition)
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If
            M_cd.cmd.Parameters.Clear()
            M_cd.cmd.Parameters.AddWithValue("search", "%" & searchText & "%")
            If filterCategory Then
                M_cd.cmd.Parameters.AddWithValue("config_category", Combo_category_menu.Text)
            End If

            Dim dt_ As New DataTable()
            Using da As New SqlDataAdapter(M_cd.cmd)
                da.Fill(dt_)
            End Using
            ' Clearing first makes Rows(i) in the loop match result row i, because Rows.Add
            ' appends after whatever rows remain. Unsaved rows added for insertion are discarded
            ' here.
            .Rows.Clear()
            If dt_.Rows.Count > 0 Then
                For i As Integer = 0 To dt_.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 40

                    .Rows(i).Cells(0).Value = dt_.Rows(i)("config_id").ToString
                    .Rows(i).Cells(2).Value = i + 1
                    .Rows(i).Cells(3).Value = dt_.Rows(i)("config_category").ToString
                    .Rows(i).Cells(4).Value = dt_.Rows(i)("config_key").ToString
                    .Rows(i).Cells(5).Value = dt_.Rows(i)("config_description").ToString
                    ' Convert.ToInt32 requires config_value to hold a numeric value. A non-numeric
                    ' or NULL value stops the fill with an exception.
                    .Rows(i).Cells(6).Value = Convert.ToInt32(dt_.Rows(i)("config_value"))
                    .Rows(i).Cells(7).Value = dt_.Rows(i)("updated_by").ToString
                    .Rows(i).Cells(8).Value = dt_.Rows(i)("updated_atTH").ToString
                    ' Of the columns scanned, only 7 and 8 (updated_by and update time) are
                    ' greyed.
                    For c As Integer = 2 To .Columns.Count - 1
                        If c >= 7 AndAlso c <= 8 Then
                            .Rows(i).Cells(c).Style.ForeColor = Color.Gray
                        End If
                    Next
                Next
                btn_config_update.Enabled = True
            Else
                btn_config_update.Enabled = False
            End If
        End With
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Holds the id of the row whose "..." cell was last clicked. ContextMenuStrip1_Opening reads
    ''' it to decide between save mode and edit/delete mode. An unsaved row has an empty column 0,
    ''' which leaves this field empty.
    ''' </summary>
    Dim config_id As String
    Private Sub DataGridView1_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        ' Ignores clicks on header rows and row headers, which report negative indexes.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        With DataGridView1
            If .Columns(e.ColumnIndex).HeaderText = "..." Then
                ' Reset first so a row without an id leaves the field empty rather than holding
                ' the previous row's id.
                config_id = ""
                config_id = .Rows(e.RowIndex).Cells(0).Value
                Dim position As New Point(MousePosition.X, MousePosition.Y)
                ContextMenuStrip1.Show(position)
            End If
        End With
    End Sub
    ''' <summary>
    ''' Resets the menu texts and disables edit and delete on every opening. With no config_id, the
    ''' first item turns into the save command for a newly added row. Otherwise edit and delete are
    ''' enabled.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        btn_ad.Text = "1. + เพิ่มแถว"
        btn_edit.Text = "2. แก้ไขข้อมูลบันทัดนี้"
        Btn_Delete.Text = "3. ลบข้อมูลบันทัดนี้"
        btn_edit.Enabled = False
        Btn_Delete.Enabled = False

        If String.IsNullOrEmpty(config_id) Then
            btn_ad.Text = "1. บันทึกรายการนี้"
        Else
            btn_edit.Enabled = True
            Btn_Delete.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Works in two modes chosen by the item text set in the Opening handler. In add mode it
    ''' appends a blank row and starts editing its category cell. In save mode it inserts the
    ''' current row's cells 3 to 6. The usual flow is therefore: add a row, type the values, click
    ''' that row's "..." cell, then choose save.
    ''' </summary>
    Private Sub btn_ad_Click(sender As Object, e As EventArgs) Handles btn_ad.Click
        isInserting = True
        With DataGridView1
            If btn_ad.Text = "1. บันทึกรายการนี้" Then
                If M_cd.confirm("ต้องการบันทึกรายการนี้ ใช่หรือไม่ !", "ยืนยัน") = MsgBoxResult.No Then
                    Exit Sub
                End If
                M_cd.connect()
                M_cd.Sql = "insert into tbl_program_config (
                    config_category,
                    config_key,
                    config_description,
                    config_value,
                    updated_by
                ) values(
                    @config_category,
                    @config_key,
                    @config_description,
                    @config_value,
                    @updated_by
                )"

                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                Else
                    M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                End If
                M_cd.cmd.Parameters.Clear()

                Dim currentRow As DataGridViewRow = DataGridView1.CurrentRow
                M_cd.cmd.Parameters.AddWithValue("config_category", If(currentRow.Cells(3).Value IsNot Nothing, currentRow.Cells(3).Value.ToString(), ""))
                M_cd.cmd.Parameters.AddWithValue("config_key", If(currentRow.Cells(4).Value IsNot Nothing, currentRow.Cells(4).Value.ToString(), ""))
                M_cd.cmd.Parameters.AddWithValue("config_description", If(currentRow.Cells(5).Value IsNot Nothing, currentRow.Cells(5).Value.ToString(), ""))
                ' If the value cell is Nothing, the If operator substitutes 0, so an empty value
                ' is inserted as 0.
                M_cd.cmd.Parameters.AddWithValue("config_value", If(currentRow.Cells(6).Value, 0))
                M_cd.cmd.Parameters.AddWithValue("updated_by", M_permiss.Login_Fullname)
                If M_cd.cmd.ExecuteNonQuery = 0 Then
                    M_cd.msg_confirm("บันทึกไม่สำเร็จ", "แจ้งเตือน")
                    Exit Sub
                End If
                ' Reloading replaces the unsaved grid row with the database rows, including the
                ' new config_id.
                Get_Data_To_GridView1()
                M_cd.msg_ok("บันทึกข้อมูลสำเร็จ", "สำเร็จ")
            Else
                Dim x As Integer = .Rows.Add
                .Rows(x).Height = 50
                .CurrentCell = DataGridView1.Rows(x).Cells(3)
                .BeginEdit(True)
            End If
        End With
    End Sub
    ''' <summary>
    ''' Updates every editable field of the current row, keyed by the hidden id in column 0. It
    ''' stamps updated_by with the login name and updated_at with the server's GETDATE().
    ''' </summary>
    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        With DataGridView1

            If M_cd.confirm("ต้องการอัพเดตรายการนี้ ใช่หรือไม่ !", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            M_cd.connect()
            M_cd.Sql = "UPDATE tbl_program_config SET
                config_category = @config_category,
                config_key = @config_key,
                config_description = @config_description,
                config_value = @config_value,
                updated_by = @updated_by,
                updated_at = GETDATE()
            WHERE config_id = @config_id"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If
            M_cd.cmd.Parameters.Clear()
            Dim currentRow As DataGridViewRow = DataGridView1.CurrentRow

            M_cd.cmd.Parameters.AddWithValue("config_category", If(currentRow.Cells(3).Value IsNot Nothing, currentRow.Cells(3).Value.ToString(), ""))
            M_cd.cmd.Parameters.AddWithValue("config_key", If(currentRow.Cells(4).Value IsNot Nothing, currentRow.Cells(4).Value.ToString(), ""))
            M_cd.cmd.Parameters.AddWithValue("config_description", If(currentRow.Cells(5).Value IsNot Nothing, currentRow.Cells(5).Value.ToString(), ""))
            M_cd.cmd.Parameters.AddWithValue("config_value", currentRow.Cells(6).Value)
            M_cd.cmd.Parameters.AddWithValue("updated_by", M_permiss.Login_Fullname)
            M_cd.cmd.Parameters.AddWithValue("config_id", currentRow.Cells(0).Value)
            If M_cd.cmd.ExecuteNonQuery = 0 Then
                M_cd.msg_confirm("บันทึกไม่สำเร็จ", "แจ้งเตือน")
                Exit Sub
            End If
            Get_Data_To_GridView1()
            M_cd.msg_ok("อัพเดตข้อมูลสำเร็จ", "สำเร็จ")
        End With
    End Sub

    ''' <summary>
    ''' Deletes the current row's record by the id in its hidden column 0. The local config_id
    ''' shadows the form field of the same name.
    ''' </summary>
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        If M_cd.confirm("ต้องการลบรายการนี้ ใช่หรือไม่ !", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If
        Dim currentRow As DataGridViewRow = DataGridView1.CurrentRow
        Dim config_id As String = currentRow.Cells(0).Value


        M_cd.connect()
        M_cd.Sql = "delete from tbl_program_config where config_id = @config_id"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("config_id", config_id)
        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_error("ไม่สามารถลบข้อมูล tbl_program_config ได้ !", "ผิดพลาด")
            Exit Sub
        End If
        M_cd.msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
        Get_Data_To_GridView1()
    End Sub

    ''' <summary>
    ''' Writes only column 6 of every grid row that has an id back to its record. Unsaved new rows
    ''' are skipped. After a refresh, it calls M_program_config.Fuc_progrm_config.
    ''' </summary>
    Private Sub btn_config_update_Click(sender As Object, e As EventArgs) Handles btn_config_update.Click
        If M_cd.confirm("ต้องการอัพเดตการตั้งค่า ใช่หรือไม่ !", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If


        M_cd.connect()

        Dim UpdatedCount As Integer = 0
        With DataGridView1
            For i As Integer = 0 To .Rows.Count - 1
                Dim ID As String = .Rows(i).Cells(0).Value
                ' Rows without an id are unsaved additions and have no record to update.
                If String.IsNullOrEmpty(ID) Then Continue For

                M_cd.Sql = "UPDATE tbl_program_config SET
                config_value = @config_value
                WHERE config_id = @config_id"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                Else
                    M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                End If
                M_cd.cmd.Parameters.Clear()
                M_cd.cmd.Parameters.AddWithValue("config_value", .Rows(i).Cells(6).Value)
                M_cd.cmd.Parameters.AddWithValue("config_id", .Rows(i).Cells(0).Value)
                If M_cd.cmd.ExecuteNonQuery > 0 Then
                    ' Stores the last matching row index plus one rather than a tally. If rows 0
                    ' and 2 of five succeed, it ends as 3. It is only tested against zero below.
                    UpdatedCount = i + 1
                End If
            Next
        End With
        ' The refresh and the config call run only when at least one update affected a row.
        ' Otherwise the method ends without a message.
        If UpdatedCount > 0 Then
            Get_Data_To_GridView1()
            M_cd.msg_ok("อัพเดตข้อมูลสำเร็จ", "สำเร็จ")
            Call M_program_config.Fuc_progrm_config()
        End If
    End Sub

End Class
