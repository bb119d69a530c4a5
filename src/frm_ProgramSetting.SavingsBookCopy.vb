' Edits the program's settings on a tabbed form: the bill print title, the menu skin, the invoice
' ID and the remark lines printed on bills. It can also wipe account-book and tax-invoice data.
' Load fills four grids and the controls from the database and My.Settings. Save writes them back
' by deleting each grid's stored remark rows and reinserting the grid contents, then updating
' tb_Setting. All SQL goes through the shared M_cd object: each step sets M_cd.Sql or M_cd.cmd and
' then executes it, so every query must be assigned just before it runs. The grid cell-click
' handlers record the clicked row in two form fields, which the matching delete menu handler reads
' later.
Imports System.Data.SqlClient

Public Class frm_ProgramSetting
    ''' <summary>
    ''' Row number and detail text of the last row whose "..." cell was clicked. All four grids
    ''' share these fields, so they hold whichever grid was clicked last; the Btn_DeleteN handlers
    ''' use them only for the confirmation text.
    ''' </summary>
    Dim Rows_id, Detail As String

    ''' <summary>
    ''' Restores saved settings into the controls, then reloads the remark grids and the tb_Setting
    ''' values.
    ''' </summary>
    Private Sub frm_ProgramSetting_Load(sender As Object, e As EventArgs) Handles Me.Load
        TabPane1.SelectedPage = TabNavigationPage1
        Combo_Print_Bil_RCV.Text = My.Settings.Bil_Title

        ' The data-wipe option behind CheckEdit1 is offered only when tb_Book_ACC holds at least
        ' one row with a non-null Number.
        M_cd.Sql = "select count(Number) from tb_Book_ACC"
        If M_cd.cmd_excuteScalar > 0 Then
            CheckEdit1.Enabled = True
        Else
            CheckEdit1.Enabled = False
        End If


        ' Every item is passed unchanged to SetSkinStyle in CheckButton3_Click, so it must match a
        ' skin name registered with DevExpress; the leading blank item lets the combo show no
        ' choice.
        Combo_Menu_Skin.Items.Clear()
        Combo_Menu_Skin.Items.Add("")
        Combo_Menu_Skin.Items.Add("DevExpress Style")
        Combo_Menu_Skin.Items.Add("DevExpress Dark Style")
        Combo_Menu_Skin.Items.Add("Office 2007 Black")
        Combo_Menu_Skin.Items.Add("Office 2007 Blue")
        Combo_Menu_Skin.Items.Add("Office 2007 Green")
        Combo_Menu_Skin.Items.Add("Office 2007 Pink")
        Combo_Menu_Skin.Items.Add("Office 2007 Silver")
        Combo_Menu_Skin.Items.Add("Office 2010 Blue")
        Combo_Menu_Skin.Items.Add("Office 2010 Black")
        Combo_Menu_Skin.Items.Add("Office 2010 Silver")
        Combo_Menu_Skin.Items.Add("Office 2013 White")
        Combo_Menu_Skin.Items.Add("Office 2013 Dark Gray")
        Combo_Menu_Skin.Items.Add("Office 2013 Light Gray")
        Combo_Menu_Skin.Items.Add("Seven")
        Combo_Menu_Skin.Items.Add("Seven Classic")
        Combo_Menu_Skin.Items.Add("Sharp")
        Combo_Menu_Skin.Items.Add("Sharp Plus")
        Combo_Menu_Skin.Items.Add("Stardust")
        Combo_Menu_Skin.Items.Add("The Asphalt World")
        Combo_Menu_Skin.Items.Add("VS2010")
        Combo_Menu_Skin.Items.Add("Black")
        Combo_Menu_Skin.Items.Add("Blue")
        Combo_Menu_Skin.Items.Add("Caramel")
        Combo_Menu_Skin.Items.Add("Coffee")
        Combo_Menu_Skin.Items.Add("Dark Side")
        Combo_Menu_Skin.Items.Add("Darkroom")
        Combo_Menu_Skin.Items.Add("Foggy")
        Combo_Menu_Skin.Items.Add("High Contrast")
        Combo_Menu_Skin.Items.Add("iMaginary")
        Combo_Menu_Skin.Items.Add("Lilian")
        Combo_Menu_Skin.Items.Add("Liquid Sky")
        Combo_Menu_Skin.Items.Add("London Liquid Sky")
        Combo_Menu_Skin.Items.Add("Metropolis")
        Combo_Menu_Skin.Items.Add("Metropolis Dark")
        Combo_Menu_Skin.Items.Add("Money Twins")
        Combo_Menu_Skin.Items.Add("Pumpkin")
        Combo_Menu_Skin.Items.Add("Springtime")
        Combo_Menu_Skin.Items.Add("Valentine")
        Combo_Menu_Skin.Items.Add("McSkin")
        Combo_Menu_Skin.Items.Add("Blueprint")
        Combo_Menu_Skin.Items.Add("Whiteprint")

        Combo_Menu_Skin.Text = My.Settings.Skin_Menu


        ' Reads row 0 of tb_Setting, so that table must already hold at least one row or the load
        ' fails.
        Reset_Datagridview()
        M_cd.Sql = "select * from tb_Setting"
        Dim Dt As DataTable = M_cd.cmd_excuteTeDataTable
        Check_Print_Bil_Remark.Checked = Dt.Rows(0)("Pring_Bil_Remark").ToString
        ' Remark printing applies only to the "Label80mm" title, so the flag loaded from the
        ' database is cleared for any other title; this mirrors
        ' Combo_Print_Bil_RCV_SelectedIndexChanged.
        If Combo_Print_Bil_RCV.Text <> "Label80mm" Then
            Check_Print_Bil_Remark.Checked = False
        End If
        Txt_InvoiceID.Text = Dt.Rows(0)("InvoiceID").ToString

    End Sub

    ''' <summary>
    ''' Rebuilds all four remark grids from the database: grids 1 and 2 come from
    ''' TB_Print_Bil_Remark and grids 3 and 4 from TB_Print_Bil_RemarkEN, each split by Type_Bil.
    ''' Column 1 holds a display number and column 2 the Detail_Print text.
    ''' </summary>
    Private Sub Reset_Datagridview()
        With DataGridView1
            M_cd.Sql = String.Format("SELECT * FROM TB_Print_Bil_Remark WHERE Type_Bil='รายรับ'")
            Dim tb As DataTable = M_cd.cmd_excuteTeDataTable
            ' Clearing first means a second call, such as the one after a successful save, shows
            ' only what is stored rather than adding to the old rows.
            .Rows.Clear()
            If tb.Rows.Count > 0 Then
                For b As Integer = 0 To tb.Rows.Count - 1
                    .Rows.Add()
                    .Rows(b).Height = 25
                    ' Display numbers are 1-based and follow query order: three stored rows give
                    ' 1, 2, 3. They are never saved, since Btn_Save_Click inserts only Type_Bil
                    ' and Detail_Print.
                    .Rows(b).Cells(1).Value = b + 1
                    .Rows(b).Cells(2).Value = tb.Rows(b)("Detail_Print").ToString
                Next
            Else
                ' When nothing is stored, one blank row numbered "1" is added so the grid always
                ' has a row to type into; the delete handlers keep that minimum too.
                Dim r As Integer
                r = .Rows.Count
                .Rows.Add(1)
                .Rows(r).Height = 25
                .Rows(r).Cells(1).Value = "1"
                .Rows(r).Cells(2).Value = ""
            End If
        End With


        ' Same rebuild as above for the second Type_Bil value of TB_Print_Bil_Remark.
        With DataGridView2
            M_cd.Sql = String.Format("SELECT * FROM TB_Print_Bil_Remark WHERE Type_Bil='รายจ่าย'")
            Dim tb As DataTable = M_cd.cmd_excuteTeDataTable
            .Rows.Clear()
            If tb.Rows.Count > 0 Then
                For b As Integer = 0 To tb.Rows.Count - 1
                    .Rows.Add()
                    .Rows(b).Height = 25
                    .Rows(b).Cells(1).Value = b + 1
                    .Rows(b).Cells(2).Value = tb.Rows(b)("Detail_Print").ToString
                Next
            Else
                Dim r As Integer
                r = .Rows.Count
                .Rows.Add(1)
                .Rows(r).Height = 25
                .Rows(r).Cells(1).Value = "1"
                .Rows(r).Cells(2).Value = ""
            End If
        End With

        ' Same rebuild for the English remark table, first Type_Bil value.
        With DataGridView3
            M_cd.Sql = String.Format("SELECT * FROM TB_Print_Bil_RemarkEN WHERE Type_Bil='รายรับ'")
            Dim tb As DataTable = M_cd.cmd_excuteTeDataTable
            .Rows.Clear()
            If tb.Rows.Count > 0 Then
                For b As Integer = 0 To tb.Rows.Count - 1
                    .Rows.Add()
                    .Rows(b).Height = 25
                    .Rows(b).Cells(1).Value = b + 1
                    .Rows(b).Cells(2).Value = tb.Rows(b)("Detail_Print").ToString
                Next
            Else
                Dim r As Integer
                r = .Rows.Count
                .Rows.Add(1)
                .Rows(r).Height = 25
                .Rows(r).Cells(1).Value = "1"
                .Rows(r).Cells(2).Value = ""
            End If
        End With

        ' Same rebuild for the English remark table, second Type_Bil value.
        With DataGridView4
            M_cd.Sql = String.Format("SELECT * FROM TB_Print_Bil_RemarkEN WHERE Type_Bil='รายจ่าย'")
            Dim tb As DataTable = M_cd.cmd_excuteTeDataTable
            .Rows.Clear()
            If tb.Rows.Count > 0 Then
                For b As Integer = 0 To tb.Rows.Count - 1
                    .Rows.Add()
                    .Rows(b).Height = 25
                    .Rows(b).Cells(1).Value = b + 1
                    .Rows(b).Cells(2).Value = tb.Rows(b)("Detail_Print").ToString
                Next
            Else
                Dim r As Integer
                r = .Rows.Count
                .Rows.Add(1)
                .Rows(r).Height = 25
                .Rows(r).Cells(1).Value = "1"
                .Rows(r).Cells(2).Value = ""
            End If
        End With
    End Sub

    ''' <summary>
    ''' Saves all settings after confirmation. The bill title goes to My.Settings; each grid
    ''' replaces its stored rows by a delete followed by inserts, in grid order 1 to 4. Last,
    ''' tb_Setting is updated and the grids are reloaded.
    ''' </summary>
    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click

        If M_cd.confirm("บันทึกอัพเดทข้อมูล ! " + vbCrLf + vbCrLf + "คุณต้องการดำเนินการ  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
            Exit Sub
        End If
        ' The bill title is saved locally before any database step runs, so it persists even if a
        ' later step exits early.
        My.Settings.Bil_Title = Combo_Print_Bil_RCV.Text
        My.Settings.Save()
        With DataGridView1
            Cursor.Current = Cursors.WaitCursor
            M_cd.connect()

            ' The delete runs only when rows of this Type_Bil exist. A -1 result from the delete
            ' shows the failure message and leaves the method; later grids and tb_Setting are then
            ' not written.
            M_cd.Sql = "select count (*) from TB_Print_Bil_Remark where Type_Bil='รายรับ'"
            If M_cd.cmd_excuteScalar > 0 Then
                Try
                    M_cd.Sql = "delete from TB_Print_Bil_Remark where Type_Bil='รายรับ'"
                    If M_cd.cmd_excuteNonquery() = -1 Then
                        M_cd.msg_confirm("ตั้งค่าไม่สำเร็จ !", "แจ้งเตือน")
                        Exit Sub
                    End If
                Catch ex As Exception
                End Try
            End If

            M_cd.connect()
            ' Insert order follows grid order, so the stored order matches what Reset_Datagridview
            ' will show next time. Rows whose detail cell is empty are not inserted; a grid of
            ' only blank rows leaves this Type_Bil with no stored rows.
            For d As Integer = 0 To .Rows.Count - 1
                If .Rows(d).Cells(2).Value <> "" Then
                    M_cd.Sql = "insert into TB_Print_Bil_Remark (Type_Bil,Detail_Print) values(@Type_Bil,@Detail_Print)"
                    ' The Swicht_ConnectionString_Control setting picks which of M_cd.Cn or
                    ' M_cd.Cn2 the command is bound to. The same choice appears before every
                    ' parameterised command in this form.
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
                    Else
                        M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
                    End If
                    M_cd.cmd.Parameters.Clear()
                    M_cd.cmd.Parameters.AddWithValue("Type_Bil", "รายรับ")
                    ' The cell value is passed as a parameter rather than joined into the SQL
                    ' text, so quotes in remark text are stored as typed.
                    M_cd.cmd.Parameters.AddWithValue("Detail_Print", .Rows(d).Cells(2).Value)
                    M_cd.cmd.ExecuteNonQuery()
                End If
            Next
        End With

        ' Same replace-by-delete-and-insert as grid 1, for the second Type_Bil value.
        With DataGridView2
            Cursor.Current = Cursors.WaitCursor
            M_cd.Sql = "select count (*) from TB_Print_Bil_Remark where Type_Bil='รายจ่าย'"
            If M_cd.cmd_excuteScalar > 0 Then
                Try
                    M_cd.Sql = "delete from TB_Print_Bil_Remark where Type_Bil='รายจ่าย'"
                    If M_cd.cmd_excuteNonquery() = -1 Then
                        M_cd.msg_confirm("ตั้งค่าไม่สำเร็จ !", "แจ้งเตือน")
                        Exit Sub
                    End If
                Catch ex As Exception
                End Try
            End If


            M_cd.connect()

            For d As Integer = 0 To .Rows.Count - 1
                If .Rows(d).Cells(2).Value <> "" Then
                    M_cd.Sql = "insert into TB_Print_Bil_Remark (Type_Bil,Detail_Print) values(@Type_Bil,@Detail_Print)"
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
                    Else
                        M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
                    End If
                    M_cd.cmd.Parameters.Clear()
                    M_cd.cmd.Parameters.AddWithValue("Type_Bil", "รายจ่าย")
                    M_cd.cmd.Parameters.AddWithValue("Detail_Print", .Rows(d).Cells(2).Value)
                    M_cd.cmd.ExecuteNonQuery()
                End If
            Next
        End With

        ' Same replace for grid 3 into the English remark table, first Type_Bil value.
        With DataGridView3
            Cursor.Current = Cursors.WaitCursor
            M_cd.Sql = "select count (*) from TB_Print_Bil_RemarkEN where Type_Bil='รายรับ'"
            If M_cd.cmd_excuteScalar > 0 Then
                Try
                    M_cd.Sql = "delete from TB_Print_Bil_RemarkEN where Type_Bil='รายรับ'"
                    If M_cd.cmd_excuteNonquery() = -1 Then
                        M_cd.msg_confirm("ตั้งค่าไม่สำเร็จ !", "แจ้งเตือน")
                        Exit Sub
                    End If
                Catch ex As Exception
                End Try
            End If

            M_cd.connect()
            For d As Integer = 0 To .Rows.Count - 1
                If .Rows(d).Cells(2).Value <> "" Then
                    M_cd.Sql = "insert into TB_Print_Bil_RemarkEN (Type_Bil,Detail_Print) values(@Type_Bil,@Detail_Print)"
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
                    Else
                        M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
                    End If
                    M_cd.cmd.Parameters.Clear()
                    M_cd.cmd.Parameters.AddWithValue("Type_Bil", "รายรับ")
                    M_cd.cmd.Parameters.AddWithValue("Detail_Print", .Rows(d).Cells(2).Value)
                    M_cd.cmd.ExecuteNonQuery()
                End If
            Next
        End With

        ' Same replace for grid 4 into the English remark table, second Type_Bil value.
        With DataGridView4
            Cursor.Current = Cursors.WaitCursor
            M_cd.Sql = "select count (*) from TB_Print_Bil_RemarkEN where Type_Bil='รายจ่าย'"
            If M_cd.cmd_excuteScalar > 0 Then
                Try
                    M_cd.Sql = "delete from TB_Print_Bil_RemarkEN where Type_Bil='รายจ่าย'"
                    If M_cd.cmd_excuteNonquery() = -1 Then
                        M_cd.msg_confirm("ตั้งค่าไม่สำเร็จ !", "แจ้งเตือน")
                        Exit Sub
                    End If
                Catch ex As Exception
                End Try
            End If

            M_cd.connect()
            For d As Integer = 0 To .Rows.Count - 1
                If .Rows(d).Cells(2).Value <> "" Then
                    M_cd.Sql = "insert into TB_Print_Bil_RemarkEN (Type_Bil,Detail_Print) values(@Type_Bil,@Detail_Print)"
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
                    Else
                        M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
                    End If
                    M_cd.cmd.Parameters.Clear()
                    M_cd.cmd.Parameters.AddWithValue("Type_Bil", "รายจ่าย")
                    M_cd.cmd.Parameters.AddWithValue("Detail_Print", .Rows(d).Cells(2).Value)
                    M_cd.cmd.ExecuteNonQuery()
                End If
            Next
        End With

        M_cd.connect()

        ' No WHERE clause, so every row of tb_Setting gets the same flag and invoice ID. Zero
        ' affected rows means the table is empty and is reported as a failure.
        M_cd.Sql = "Update tb_Setting Set Pring_Bil_Remark=@Pring_Bil_Remark,InvoiceID=@InvoiceID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("Pring_Bil_Remark", Check_Print_Bil_Remark.Checked)
        M_cd.cmd.Parameters.AddWithValue("InvoiceID", Txt_InvoiceID.Text)
        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_confirm("ตั้งค่าไม่สำเร็จ !", "แจ้งเตือน")
        Else
            ' Reloading renumbers the grids and drops the blank rows that were skipped on insert,
            ' so the grids show exactly what was stored.
            Reset_Datagridview()
            M_cd.msg_ok("การตั้งค่า สำเร็จ", "สำเร็จ")
        End If

    End Sub

    ''' <summary>
    ''' CheckEdit1 gates the destructive options. Unchecking it also clears both delete choices, so
    ''' a later enable always starts with nothing selected.
    ''' </summary>
    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        If CheckEdit1.Checked = True Then
            GroupBox1.Enabled = True
            Btn_Delete_Data.Enabled = True
        Else
            CheckEdit3.Checked = False
            CheckEdit2.Checked = False
            GroupBox1.Enabled = False
            Btn_Delete_Data.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Deletes account-book data (CheckEdit2), tax-invoice data (CheckEdit3) or both, in that
    ''' order. It first checks that at least one box is ticked and that the logged-in user has the
    ''' Chk_11 right. Each part asks for its own confirmation.
    ''' </summary>
    Private Sub Btn_Delete_Data_Click(sender As Object, e As EventArgs) Handles Btn_Delete_Data.Click
        If CheckEdit2.Checked = False And CheckEdit3.Checked = False Then
            M_cd.msg_confirm("กรุณาเช็คบ๊อกเลือกรายการลบ !", "แจ้งเตือน")
            Exit Sub
        End If
        M_cd.connect()
        ' The user is looked up by the name shown on Frm_main; Dt.Rows(0) below expects that name
        ' to exist in tb_User_Account.
        M_cd.Sql = "select * from tb_User_Account where Username=@Username"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("Username", Frm_main.Lbl_Username.Text)
        Dim Dt As New DataTable
        Dim da As New SqlDataAdapter(M_cd.cmd)
        da.Fill(Dt)

        ' A stored Chk_11 value of "0" blocks the whole delete before any confirmation is shown.
        If Dt.Rows(0)("Chk_11").ToString = "0" Then '//// ลบข้อมูล
            M_cd.msg_confirm("คุณไม่มีสิทธิ์ในการดำเนินการนี้ได้ !", "แจ้งเตือน")
            Exit Sub
        End If

        If CheckEdit2.Checked = True Then
            If M_cd.confirm("การลบข้อมูลจะเป็นการลบอย่างถาวร จะไม่สามารถนำกลับคืนมาได้ ! " + vbCrLf + vbCrLf + "คุณต้องการดำเนินการ  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                Exit Sub
            End If

            ' Only a -1 result from any of the four deletes sets this flag, and it decides which
            ' single message follows. All four deletes are attempted either way.
            Dim Failed_Delete As Boolean = False
            '================Table tb_Book_ACC=================
            Try
                M_cd.Sql = "delete from tb_Book_ACC"
                If M_cd.cmd_excuteNonquery() = -1 Then
                    Failed_Delete = True
                End If
            Catch ex As Exception
            End Try


            Try
                M_cd.Sql = "delete from Tb_Permission_Book"
                If M_cd.cmd_excuteNonquery() = -1 Then
                    Failed_Delete = True
                End If
            Catch ex As Exception
            End Try

            '================ลบ รายชื่อ สมุด ================
            Try
                M_cd.Sql = "delete from Tb_Pic_Book"
                If M_cd.cmd_excuteNonquery() = -1 Then
                    Failed_Delete = True
                End If
            Catch ex As Exception
            End Try

            '================ลบ สิทธิ์ Token Line ================
            Try
                M_cd.Sql = "delete from tb_Token_Line"
                If M_cd.cmd_excuteNonquery() = -1 Then
                    Failed_Delete = True
                End If
            Catch ex As Exception
            End Try

            If Failed_Delete Then
                M_cd.msg_confirm("ลบข้อมูลไม่สำเร็จ !", "แจ้งเตือน")
            Else
                M_cd.msg_ok("ลบรายการ สมุดบัญชี รายการบันทึกรายรับ-รายจ่าย เรียบร้อยแล้ว", "สำเร็จ")
            End If
        End If

        ' Cancelling here exits before CheckEdit1 is reset. The account-book part above may
        ' already have run if it was also selected.
        If CheckEdit3.Checked = True Then
            If M_cd.confirm("ต้องการลบรายการใบกำกับภาษี ! " + vbCrLf + vbCrLf + "คุณต้องการดำเนินการ  ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                Exit Sub
            End If

            ' Header table TB_Bil_Taxinvoice is cleared before its sub table
            ' TB_Bil_Taxinvoice_Sub. The success message is shown whatever either delete returns.
            Try
                M_cd.Sql = "delete from TB_Bil_Taxinvoice"
                If M_cd.cmd_excuteNonquery() = 0 Then
                End If
            Catch ex As Exception
            End Try

            Try
                M_cd.Sql = "delete from TB_Bil_Taxinvoice_Sub"
                If M_cd.cmd_excuteNonquery() = 0 Then
                End If
            Catch ex As Exception
            End Try

            M_cd.msg_ok("ลบรายการ ใบกำกับภาษี เรียบร้อยแล้ว", "สำเร็จ")
        End If

        ' Unchecking fires CheckEdit1_CheckedChanged, which clears both choices and disables the
        ' group again after a completed delete.
        CheckEdit1.Checked = False
    End Sub

    ''' <summary>
    ''' Leaves the destructive options disabled and unticked when the form closes, through
    ''' CheckEdit1_CheckedChanged.
    ''' </summary>
    Private Sub frm_ProgramSetting_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        CheckEdit1.Checked = False
    End Sub

    ''' <summary>
    ''' Saves the chosen skin and applies it at once. Form skins are enabled and the bonus skin set
    ''' is registered before SetSkinStyle, so names from that set can be resolved.
    ''' </summary>
    Private Sub CheckButton3_Click(sender As Object, e As EventArgs) Handles CheckButton3.Click
        My.Settings.Skin_Menu = Combo_Menu_Skin.Text
        My.Settings.Save()
        DevExpress.Skins.SkinManager.EnableFormSkins()
        DevExpress.UserSkins.BonusSkins.Register()
        DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(Combo_Menu_Skin.Text)
    End Sub

    ''' <summary>
    ''' Only the "Label80mm" title supports printed remarks. Any other choice clears and locks the
    ''' flag and disables TabPane2.
    ''' </summary>
    Private Sub Combo_Print_Bil_RCV_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Print_Bil_RCV.SelectedIndexChanged
        If Combo_Print_Bil_RCV.Text = "Label80mm" Then
            Check_Print_Bil_Remark.Enabled = True
            TabPane2.Enabled = True
        Else
            Check_Print_Bil_Remark.Checked = False
            Check_Print_Bil_Remark.Enabled = False
            TabPane2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' A click in the column headed "..." records that row's number and detail, then opens
    ''' ContextMenuStrip1 at the pointer. A header-row click gives RowIndex -1, and the Try block
    ''' absorbs the lookup error, so no menu opens.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            With DataGridView1
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    Rows_id = .Rows(e.RowIndex).Cells(1).Value
                    Detail = .Rows(e.RowIndex).Cells(2).Value
                    Dim popupPosition As Point = New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip1.Show(popupPosition)
                End If
            End With
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same as the grid 1 handler, for DataGridView2 and ContextMenuStrip2.
    ''' </summary>
    Private Sub DataGridView2_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        Try
            With DataGridView2
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    Rows_id = .Rows(e.RowIndex).Cells(1).Value
                    Detail = .Rows(e.RowIndex).Cells(2).Value
                    Dim popupPosition As Point = New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip2.Show(popupPosition)
                End If
            End With
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same as the grid 1 handler, for DataGridView3 and ContextMenuStrip3.
    ''' </summary>
    Private Sub DataGridView3_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView3.CellClick
        Try
            With DataGridView3
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    Rows_id = .Rows(e.RowIndex).Cells(1).Value
                    Detail = .Rows(e.RowIndex).Cells(2).Value
                    Dim popupPosition As Point = New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip3.Show(popupPosition)
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same as the grid 1 handler, for DataGridView4 and ContextMenuStrip4.
    ''' </summary>
    Private Sub DataGridView4_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView4.CellClick
        Try
            With DataGridView4
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    Rows_id = .Rows(e.RowIndex).Cells(1).Value
                    Detail = .Rows(e.RowIndex).Cells(2).Value
                    Dim popupPosition As Point = New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip4.Show(popupPosition)
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Appends a blank row and renumbers the whole grid. With two rows, r is 2, the new row lands
    ''' at index 2, and the loop sets numbers 1, 2, 3.
    ''' </summary>
    Private Sub Btn_Ad1_Click(sender As Object, e As EventArgs) Handles Btn_Ad1.Click
        With DataGridView1
            Dim r As Integer
            r = .Rows.Count
            .Rows.Add(1)
            .Rows(r).Height = 25
            .Rows(r).Cells(1).Value = ""
            .Rows(r).Cells(2).Value = ""

            ' The new row's number cell is first set blank, then filled by this pass along with
            ' any gaps left after removals.
            For d As Integer = 0 To .Rows.Count - 1
                .Rows(d).Cells(1).Value = d + 1
            Next
        End With
    End Sub

    ''' <summary>
    ''' Same append and renumber as Btn_Ad1_Click, for DataGridView2.
    ''' </summary>
    Private Sub Btn_Ad2_Click(sender As Object, e As EventArgs) Handles Btn_Ad2.Click
        With DataGridView2
            Dim r As Integer
            r = .Rows.Count
            .Rows.Add(1)
            .Rows(r).Height = 25
            .Rows(r).Cells(1).Value = ""
            .Rows(r).Cells(2).Value = ""

            For d As Integer = 0 To .Rows.Count - 1
                .Rows(d).Cells(1).Value = d + 1
            Next
        End With
    End Sub

    ''' <summary>
    ''' Same append and renumber as Btn_Ad1_Click, for DataGridView3.
    ''' </summary>
    Private Sub Btn_Ad3_Click(sender As Object, e As EventArgs) Handles Btn_Ad3.Click
        With DataGridView3
            Dim r As Integer
            r = .Rows.Count
            .Rows.Add(1)
            .Rows(r).Height = 25
            .Rows(r).Cells(1).Value = ""
            .Rows(r).Cells(2).Value = ""

            For d As Integer = 0 To .Rows.Count - 1
                .Rows(d).Cells(1).Value = d + 1
            Next
        End With
    End Sub

    ''' <summary>
    ''' Same append and renumber as Btn_Ad1_Click, for DataGridView4.
    ''' </summary>
    Private Sub Btn_Ad4_Click(sender As Object, e As EventArgs) Handles Btn_Ad4.Click
        With DataGridView4
            Dim r As Integer
            r = .Rows.Count
            .Rows.Add(1)
            .Rows(r).Height = 25
            .Rows(r).Cells(1).Value = ""
            .Rows(r).Cells(2).Value = ""

            For d As Integer = 0 To .Rows.Count - 1
                .Rows(d).Cells(1).Value = d + 1
            Next
        End With
    End Sub

    ''' <summary>
    ''' Removes a row from grid 1 after confirmation; only the grid changes, and the database
    ''' changes on the next save.
    ''' </summary>
    Private Sub Btn_Delete1_Click(sender As Object, e As EventArgs) Handles Btn_Delete1.Click
        ContextMenuStrip1.Close()
        ' Rows_id and Detail come from the last "..." click; the row removed below is the grid's
        ' current row.
        If M_cd.confirm("ลบรายการที่ (" + Rows_id + ") รายการ ( " + Detail + " ) ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
            Exit Sub
        End If
        With DataGridView1
            ' The last remaining row is blanked rather than removed, so the grid keeps one
            ' editable row. A blank row is skipped on save.
            If .Rows.Count = 1 Then
                .Rows(0).Cells(2).Value = ""
            Else
                ' After removal the numbers are rewritten from 1; deleting row 2 of 1, 2, 3 leaves
                ' 1, 2.
                .Rows.RemoveAt(.CurrentRow.Index)
                For d As Integer = 0 To .Rows.Count - 1
                    .Rows(d).Cells(1).Value = d + 1
                Next
            End If
        End With
    End Sub

    ''' <summary>
    ''' Same confirm-and-remove as Btn_Delete1_Click, for DataGridView2.
    ''' </summary>
    Private Sub Btn_Delete2_Click(sender As Object, e As EventArgs) Handles Btn_Delete2.Click
        ContextMenuStrip2.Close()
        If M_cd.confirm("ลบรายการที่ (" + Rows_id + ") รายการ ( " + Detail + " ) ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
            Exit Sub
        End If
        With DataGridView2
            If .Rows.Count = 1 Then
                .Rows(0).Cells(2).Value = ""
            Else
                .Rows.RemoveAt(.CurrentRow.Index)
                For d As Integer = 0 To .Rows.Count - 1
                    .Rows(d).Cells(1).Value = d + 1
                Next
            End If
        End With
    End Sub

    ''' <summary>
    ''' Same confirm-and-remove as Btn_Delete1_Click, for DataGridView3.
    ''' </summary>
    Private Sub Btn_Delete3_Click(sender As Object, e As EventArgs) Handles Btn_Delete3.Click
        ContextMenuStrip3.Close()
        If M_cd.confirm("ลบรายการที่ (" + Rows_id + ") รายการ ( " + Detail + " ) ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
            Exit Sub
        End If
        With DataGridView3
            If .Rows.Count = 1 Then
                .Rows(0).Cells(2).Value = ""
            Else
                .Rows.RemoveAt(.CurrentRow.Index)
                For d As Integer = 0 To .Rows.Count - 1
                    .Rows(d).Cells(1).Value = d + 1
                Next
            End If
        End With
    End Sub

    ''' <summary>
    ''' Same confirm-and-remove as Btn_Delete1_Click, for DataGridView4.
    ''' </summary>
    Private Sub Btn_Delete4_Click(sender As Object, e As EventArgs) Handles Btn_Delete4.Click
        ContextMenuStrip4.Close()
        If M_cd.confirm("ลบรายการที่ (" + Rows_id + ") รายการ ( " + Detail + " ) ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
            Exit Sub
        End If

        With DataGridView4
            If .Rows.Count = 1 Then
                .Rows(0).Cells(2).Value = ""
            Else
                .Rows.RemoveAt(.CurrentRow.Index)
                For d As Integer = 0 To .Rows.Count - 1
                    .Rows(d).Cells(1).Value = d + 1
                Next
            End If
        End With
    End Sub
End Class
