' Provides a form that adds a row to tbl_expense_category_item or edits one, depending on the
' caption of btn_Confirm. btn_Confirm_Click validates the fields, checks that the item code is not
' already used, asks for confirmation, and then calls Insert_into or Update_table. Both of those
' refresh any visible list forms through reset_list, reset the form with Clear_TextBox and close
' it. Every query runs on M_cd.Cn when the Swicht_ConnectionString_Control setting is empty, and
' on M_cd.Cn2 otherwise.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Public Class frm_item_create


    ''' <summary>
    ''' Must be positive before any save, or ValidateForm rejects it. It is public so the code that
    ''' opens the form can set it, and this form only ever resets it to 0.
    ''' </summary>
    Public category_id As Integer = 0
    ''' <summary>
    ''' Row key used by Update_table. Edit mode refuses to save while it is 0 or negative.
    ''' </summary>
    Public item_id As Integer = 0
    ''' <summary>
    ''' Code the row had when editing began. Comparing it with the textbox skips the duplicate check
    ''' for an unchanged code, which would otherwise count the row itself as a duplicate.
    ''' </summary>
    Public itemCode As String

    Private Sub frm_item_create_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
    End Sub


    ''' <summary>
    ''' Opens the selection form modally. This handler does nothing with its result.
    ''' </summary>
    Private Sub txt_item_code_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_item_code.ButtonClick
        frm_item_select_prd.ShowDialog()
    End Sub

    ''' <summary>
    ''' Puts the form back into insert mode. It zeroes the ids, refills the unit combo with the
    ''' distinct units already stored, and restores the insert caption that btn_Confirm_Click tests
    ''' to pick the insert path.
    ''' </summary>
    Friend Sub Clear_TextBox()
        item_id = 0
        category_id = 0
        itemCode = ""

        txt_item_code.Text = ""
        txt_item_name.Text = ""
        txt_item_description.Text = ""

        M_cd.Sql = "select Distinct item_unit from tbl_expense_category_item  Order by item_unit ASC"
        M_cd.cmd_excuteComboBoxAndListBox(combo_item_unit)
        ' Cleared after filling so no unit is preselected, while the list still offers the
        ' existing units.
        combo_item_unit.Text = ""

        btn_Confirm.Text = "บันทึกข้อมูล"
        btn_Confirm.ForeColor = Color.Blue


    End Sub


    ''' <summary>
    ''' Returns True when at least one row already has this item_code. The code is passed exactly as
    ''' typed.
    ''' </summary>
    Private Function IsDuplicateCheckNumber(ByVal checkNumber As String) As Boolean

        M_cd.connect()
        M_cd.Sql = "SELECT COUNT(*) FROM tbl_expense_category_item WHERE item_code=@item_code"
        M_cd.cmd = New SqlCommand(M_cd.Sql,
                               If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@item_code", checkNumber)
        Return CInt(M_cd.cmd.ExecuteScalar()) > 0
    End Function

    ''' <summary>
    ''' Checks run in order and stop at the first failure, focusing the offending field. Text made
    ''' only of whitespace counts as empty. The category check has no field to focus.
    ''' </summary>
    Private Function ValidateForm() As Boolean

        If String.IsNullOrWhiteSpace(txt_item_code.Text) Then
            M_cd.msg_confirm("กรุณา ระบุรหัส !", "แจ้งเตือน")
            txt_item_code.Focus()
            Return False
        End If


        If String.IsNullOrWhiteSpace(txt_item_name.Text) Then
            M_cd.msg_confirm("กรุณา ระบุชื่อ !", "แจ้งเตือน")
            txt_item_name.Focus()
            Return False
        End If

        If String.IsNullOrWhiteSpace(combo_item_unit.Text) Then
            M_cd.msg_confirm("กรุณา ระบุหน่วยนับ !", "แจ้งเตือน")
            combo_item_unit.Focus()
            Return False
        End If

        If category_id <= 0 Then
            M_cd.msg_confirm("ไม่พบรหัส หมวดหมู่", "แจ้งเตือน")
            Return False
        End If

        Return True
    End Function

    Private Sub btn_Confirm_Click(sender As Object, e As EventArgs) Handles btn_Confirm.Click

        If Not ValidateForm() Then Return

        ' The button caption selects the mode. Any caption other than the two tested ones makes a
        ' click do nothing after validation.
        If btn_Confirm.Text = "บันทึกข้อมูล" Then
            If IsDuplicateCheckNumber(txt_item_code.Text) Then
                M_cd.msg_confirm("เลขที่ซ้ำ เลขนี้มีอยู่แล้ว กรุณาตรวจสอบ !", "แจ้งเตือน")
                txt_item_code.Focus()
            Else
                If M_cd.confirm("คุณต้องการบันทึกข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                    Exit Sub
                End If
                Insert_into()
            End If
        ElseIf btn_Confirm.Text = "แก้ไขข้อมูล" Then
            If item_id <= 0 Then
                M_cd.msg_confirm("ไม่พบรหัส ที่จะทำการอัปเดต", "แจ้งเตือน")
                Return
            End If

            ' For example, when editing an item loaded with itemCode "A01", keeping "A01" skips
            ' the check, while typing "A02" runs it against all rows.
            If itemCode <> txt_item_code.Text Then
                If IsDuplicateCheckNumber(txt_item_code.Text) Then
                    M_cd.msg_confirm("เลขที่ซ้ำ เลขนี้มีอยู่แล้ว กรุณาตรวจสอบ !", "แจ้งเตือน")
                    txt_item_code.Focus()
                    Return
                End If
            End If


            If M_cd.confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If

            Update_table()
        End If


    End Sub


    Private Sub Insert_into()

        Cursor.Current = Cursors.WaitCursor
        M_cd.connect()

        M_cd.Sql = "insert into tbl_expense_category_item (
            category_id,
            item_code,
            item_name,
            item_unit,
            description
        ) values(
            @category_id,
            @item_code,
            @item_name,
            @item_unit,
            @description
        );
        SELECT SCOPE_IDENTITY();"

        M_cd.cmd = New SqlCommand(M_cd.Sql,
                               If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))

        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@category_id", category_id)
        M_cd.cmd.Parameters.AddWithValue("@item_code", M_gn.CleanTextinput(txt_item_code.Text))
        M_cd.cmd.Parameters.AddWithValue("@item_name", M_gn.CleanTextinput(txt_item_name.Text))
        M_cd.cmd.Parameters.AddWithValue("@item_unit", M_gn.CleanTextinput(combo_item_unit.Text))
        M_cd.cmd.Parameters.AddWithValue("@description", M_gn.CleanTextinput(txt_item_description.Text))

        ' The scalar is the result of SELECT SCOPE_IDENTITY(), the identity of the new row, not a
        ' count. A null or non-integer result is reported as a failed save.
        Dim RecordsAffected = M_cd.cmd.ExecuteScalar()

        Dim ID_Insert As Integer
        If RecordsAffected Is Nothing OrElse Not Integer.TryParse(RecordsAffected.ToString(), 0) Then
            M_cd.msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            ID_Insert = Convert.ToInt32(RecordsAffected)
            ' Refresh happens before the message and close, so open lists already show the new
            ' row.
            reset_list()
            M_cd.msg_ok("บันทึกข้อมูลสำเร็จ", "สำเร็จ")
            Clear_TextBox()
            Me.Close()
        End If

    End Sub


    ''' <summary>
    ''' Calls search_item on each of the two list forms, but only on one that is currently visible.
    ''' </summary>
    Private Sub reset_list()
        With frm_categories_list
            If .Visible = True Then
                Call .search_item()
            End If
        End With

        With frm_PR_category_item_select
            If .Visible = True Then
                Call .search_item()
            End If
        End With
    End Sub

    Private Sub Update_table()
        Cursor.Current = Cursors.WaitCursor
        M_cd.connect()
        ' category_id is not in the SET list, so editing never moves an item to another category.
        M_cd.Sql = "UPDATE tbl_expense_category_item SET
            item_code = @item_code,
            item_name = @item_name,
            item_unit = @item_unit,
            description = @description
            WHERE item_id = @item_id"

        M_cd.cmd = New SqlCommand(M_cd.Sql,
                               If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))


        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@item_code", M_gn.CleanTextinput(txt_item_code.Text))
        M_cd.cmd.Parameters.AddWithValue("@item_name", M_gn.CleanTextinput(txt_item_name.Text))
        M_cd.cmd.Parameters.AddWithValue("@item_unit", M_gn.CleanTextinput(combo_item_unit.Text))
        M_cd.cmd.Parameters.AddWithValue("@description", M_gn.CleanTextinput(txt_item_description.Text))

        M_cd.cmd.Parameters.AddWithValue("@item_id", item_id)

        ' Zero affected rows means no row matched item_id, which is reported as a failed update.
        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_confirm("อัพเดตข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            reset_list()
            M_cd.msg_ok("อัพเดตข้อมูลสำเร็จ", "สำเร็จ")
            ' Resetting before closing means a later showing of this same form instance starts in
            ' insert mode.
            Clear_TextBox()
            Me.Close()
        End If


    End Sub
End Class
