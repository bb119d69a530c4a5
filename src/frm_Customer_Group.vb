' Maintains customer groups, each a name and a discount percentage in tb_Customer_Group, shown in
' a striped ListView with search, add, edit and delete. Each action puts its query into the shared
' Sql variable and runs it through a helper, or builds a SqlCommand on Cn or Cn2. Clicking a row
' fills the edit and delete boxes and records the row's LineID and old name. An edit then renames
' that group on every tb_Customer row that carried the old name. A delete is refused while any
' customer still uses the group.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Public Class frm_Customer_Group
    ' Group name of the row last clicked, kept in step with Lbl_Edit_Grp_iD.
    Private _Edit_Old_Grp_Name As String = ""
    ''' <summary>
    ''' Set by Update_NameGroup_Tb_Customer and read by btn_Edit_Click right after that call, to
    ''' hold back the success message.
    ''' </summary>
    Private _Grp_Cus_Update_Failed As Boolean = False

    Private Sub frm_Customer_Group_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'load ขึ้น Listview น่ะ
        Reset_Listview()
        ' Group By gives one entry per distinct percentage, so both discount combos offer only
        ' values already in use; Sql is set again before the second fill.
        Sql = "select Grp_Cus_Persen from tb_Customer_Group Group By Grp_Cus_Persen"
        cmd_excuteComboBoxAndListBox(Combo_Discount_Persen)
        Sql = "select Grp_Cus_Persen from tb_Customer_Group Group By Grp_Cus_Persen"
        cmd_excuteComboBoxAndListBox(Combo_Edit_Discount_Persen)
    End Sub


    Private Sub txt_Search_TextChanged(sender As Object, e As EventArgs) Handles txt_Search.TextChanged
        'ค้นหาข้อมูล
        Sql = String.Format("select * from tb_Customer_Group where Grp_Cus_Name like '%{0}%'", txt_Search.Text.Replace("'", "''"))
        Dim dt As DataTable = cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        For i As Integer = 0 To dt.Rows.Count - 1
            ' The first column is a running number 1, 2, 3 and not LineID; the percentage gets a "
            ' %" suffix (5 shows as "5 %"); the two Nothing entries become empty subitems.
            Dim _lvi As New ListViewItem(New String() {ListView1.Items.Count + 1 _
                                                        , dt.Rows(i)("Grp_Cus_Name") _
                                                        , dt.Rows(i)("Grp_Cus_Persen") & " %" & "" _
                                                        , Nothing, Nothing})
            ListView1.Items.Add(_lvi)
        Next

        'เปลี่ยนสี อัตโนมัติ
        For h As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(h).BackColor = Color.White
            ListView1.Items(h + 1).BackColor = Color.LightYellow
        Next
    End Sub

    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        'บันทึกข้อมูลใส่ฐานข้อมูล
        'จอง เสียงตอนคลิก
        PlaySoundEffect_Click()

        ' Only an exactly empty name is refused; a name of spaces passes.
        If txt_Ad_Grp_Name.Text = "" Then
            'ถ้าข้อมูลใส่ไม่ครบ
            msg_error("กรุณา ใส่ข้อมูล ชื่อกลุ่มลูกค้า !", "ผิดพลาด")
            txt_Ad_Grp_Name.Focus()
        Else

            'นับชื่อ่ซ้ำ
            Sql = "select count (*) from tb_Customer_Group where Grp_Cus_Name='" + txt_Ad_Grp_Name.Text.Replace("'", "''") + "'"

            ' A name already in the table stops the insert, which keeps names unique;
            ' ListView1_Click and btn_Delete_Click find a group by its name alone.
            If cmd_excuteScalar() > 0 Then
                msg_error(" รายการนี้มีแล้ว Grp_Cus_Name ซ้ำ !", "ผิดพลาด")
                txt_Ad_Grp_Name.Select()
            Else

                'และเพิ่มข้อมูลใหม่
                connect()
                ' No column list is given, so the two values fill the table's insertable columns
                ' in their table order.
                Sql = "insert into tb_Customer_Group values(@Grp_Cus_Name,@Grp_Cus_Persen)"

                ' A setting chooses which of the two connections runs the command; the same choice
                ' recurs in the edit and the rename.
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New SqlCommand(Sql, Cn)
                Else
                    cmd = New SqlCommand(Sql, Cn2)
                End If

                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("Grp_Cus_Name", txt_Ad_Grp_Name.Text)
                ' CDbl only sees text that IsNumeric accepts; an empty box or other text is
                ' reported instead.
                If Not IsNumeric(Combo_Discount_Persen.Text) Then
                    msg_error("กรุณา ใส่ข้อมูล ส่วนลด เป็นตัวเลข !", "ผิดพลาด")
                    Combo_Discount_Persen.Focus()
                    Exit Sub
                End If
                ' IsNumeric has already passed, so CDbl can convert the text, e.g. "7.50" to 7.5.
                cmd.Parameters.AddWithValue("Grp_Cus_Persen", CDbl(Combo_Discount_Persen.Text))

                ' Nothing compares as 0 for an Integer, so this branch runs when no row was
                ' inserted.
                If cmd.ExecuteNonQuery = Nothing Then
                    msg_error("เพิ่มข้อมูล ไม่สำเร็จ !", "ผิดพลาด")
                Else
                    'สำเร็จ
                    msg_ok("เพิ่มข้อมูล สำเร็จ", "สำเร็จ")
                    txt_Ad_Grp_Name.Text = ""
                    Combo_Discount_Persen.Text = "0.00"
                    txt_Ad_Grp_Name.Focus()
                    Reset_Listview()
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Friend, so other forms can refresh this list; builds the same rows and stripes as the
    ''' search, but over the whole table.
    ''' </summary>
    Friend Sub Reset_Listview()
        Sql = "select * from tb_Customer_Group"

        Dim dt As DataTable = cmd_excuteTeDataTable()
        ListView1.Items.Clear()

        For i As Integer = 0 To dt.Rows.Count - 1
            Dim _lvi As New ListViewItem(New String() {ListView1.Items.Count + 1 _
                                                        , dt.Rows(i)("Grp_Cus_Name") _
                                                        , dt.Rows(i)("Grp_Cus_Persen") & " %" & "" _
                                                        , Nothing, Nothing})
            ListView1.Items.Add(_lvi)
        Next
        'เปลี่ยนสี อัตโนมัติ
        For h As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(h).BackColor = Color.White
            ListView1.Items(h + 1).BackColor = Color.LightYellow
        Next
    End Sub

    Private Sub txt_Ad_Unit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Ad_Grp_Name.KeyPress
        ' Enter moves focus to Save instead of entering text; Handled stops the box from
        ' processing the key itself.
        If e.KeyChar = Chr(Keys.Enter) Then
            e.Handled = True
            btn_Save.Focus()
        End If
    End Sub

    Private Sub txt_Edit_Unit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Edit_Grp_Name.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            e.Handled = True
            btn_Edit.Focus()
        End If
    End Sub

    Private Sub btn_Edit_Click(sender As Object, e As EventArgs) Handles btn_Edit.Click
        PlaySoundEffect_Click()
        If txt_Edit_Grp_Name.Text = "" Then
            msg_error("กรุณา ใส่ข้อมูล ชื่อกลุ่มลูกค้า !", "ผิดพลาด")
            txt_Edit_Grp_Name.Focus()
        Else
            connect()
            ' The row is chosen by LineID, taken from Lbl_Edit_Grp_iD as the last row click left
            ' it, so the name itself can change here.
            Sql = "Update tb_Customer_Group Set Grp_Cus_Name=@Grp_Cus_Name,Grp_Cus_Persen=@Grp_Cus_Persen where LineID=@ID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Grp_Cus_Name", txt_Edit_Grp_Name.Text)
            If Not IsNumeric(Combo_Edit_Discount_Persen.Text) Then
                msg_error("กรุณา ใส่ข้อมูล ส่วนลด เป็นตัวเลข !", "ผิดพลาด")
                Combo_Edit_Discount_Persen.Focus()
                Exit Sub
            End If
            cmd.Parameters.AddWithValue("Grp_Cus_Persen", CDbl(Combo_Edit_Discount_Persen.Text))
            cmd.Parameters.AddWithValue("ID", Lbl_Edit_Grp_iD.Text)

            ' Zero updated rows means no group has that LineID; the customer rename runs only
            ' after a successful update.
            If cmd.ExecuteNonQuery = Nothing Then
                msg_error("เพิ่มข้อมูล ไม่สำเร็จ ชื่อกลุ่มลูกค้าอาจไม่มีในระบบ !", "ผิดพลาด")
            Else
                '---------- แก้ไข ชื่อกลุ่มลูกค้าใน tb_customer
                Update_NameGroup_Tb_Customer()
                If Not _Grp_Cus_Update_Failed Then msg_ok("เพิ่มข้อมูล สำเร็จ", "สำเร็จ")
                txt_Edit_Grp_Name.Text = ""
                Combo_Edit_Discount_Persen.Text = "0.00"
                txt_Edit_Grp_Name.Focus()
                Reset_Listview()
            End If
        End If
    End Sub
    ''' <summary>
    ''' This reads the new name from txt_Edit_Grp_Name, so it must run before btn_Edit_Click clears
    ''' that box. An exception is reported and sets _Grp_Cus_Update_Failed, so no success message follows.
    ''' </summary>
    Private Sub Update_NameGroup_Tb_Customer()
        ' Cleared at the start so a failure from an earlier edit does not hide this edit's success
        ' message.
        _Grp_Cus_Update_Failed = False
        connect()
        Try
            ' Customers refer to a group by its name, so a rename must be copied onto them,
            ' matched by the old name recorded at the row click.
            Sql = "Update tb_Customer Set Grp_Cus_Name=@Grp_Cus_Name where Grp_Cus_Name=@Old_Grp_Cus_Name"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Grp_Cus_Name", txt_Edit_Grp_Name.Text)
            cmd.Parameters.AddWithValue("Old_Grp_Cus_Name", _Edit_Old_Grp_Name)
            ' A group that no customer uses yet updates no row here, which is no failure.
            cmd.ExecuteNonQuery()
            ' Records the new name as the old one, so a second edit made without clicking the row
            ' again still matches the customers' current name.
            _Edit_Old_Grp_Name = txt_Edit_Grp_Name.Text

        Catch ex As Exception
            _Grp_Cus_Update_Failed = True
            msg_error(ex.Message, "ผิดพลาด")
        End Try
    End Sub

    Private Sub ListView1_Click(sender As Object, e As EventArgs) Handles ListView1.Click
        PlaySoundEffect_Click()
        Try
            Dim ix As Integer
            ' FocusedItem is Nothing when no row has focus; that exception, like an empty result
            ' at Rows(0), goes to the empty Catch and leaves the boxes unchanged.
            ix = ListView1.FocusedItem.Index
            ' Column 1 holds the group name; the row is looked up again by that name to get its
            ' LineID and stored percentage.
            Dim ID As String = ListView1.Items(ix).SubItems(1).Text
            Sql = "select * from tb_Customer_Group where Grp_Cus_Name='" + ID.Replace("'", "''") + "'"
            Dim dt As DataTable = cmd_excuteTeDataTable()
            txt_Edit_Grp_Name.Text = dt.Rows(0)("Grp_Cus_Name").ToString
            txt_Delete_Grp_Name.Text = dt.Rows(0)("Grp_Cus_Name").ToString
            ' Formats the stored value with two decimals and group separators, e.g. 1234.5 becomes
            ' "1,234.50".
            Combo_Edit_Discount_Persen.Text = CDbl(dt.Rows(0)("Grp_Cus_Persen")).ToString("#,##0.00")
            Lbl_Edit_Grp_iD.Text = dt.Rows(0)("LineID").ToString
            ' Kept for Update_NameGroup_Tb_Customer, which matches customers on this old name
            ' after the user edits the name box.
            _Edit_Old_Grp_Name = dt.Rows(0)("Grp_Cus_Name").ToString
            txt_Edit_Grp_Name.Select()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub CheckButton1_Click_1(sender As Object, e As EventArgs) Handles CheckButton1.Click
        'ะีเสชตอนคลิก
        PlaySoundEffect_Click()
        'reset ListView
        Reset_Listview()
        ' If the box held text, clearing it fires txt_Search_TextChanged, which queries with an
        ' empty pattern and loads every group a second time.
        txt_Search.Text = ""
        txt_Search.Focus()
    End Sub

    Private Sub btn_Delete_Click(sender As Object, e As EventArgs) Handles btn_Delete.Click
        PlaySoundEffect_Click()
        ' Counts the customers linked to the group shown in the delete box; one or more turns the
        ' delete into a warning only.
        Sql = "select count (*) from tb_Customer where Grp_Cus_Name= '" + txt_Delete_Grp_Name.Text.Replace("'", "''") + "'"
        'ถ้ากลุ่มนี้ถูกใช้กับลูกค้าแล้ว จะแจ้งเตือนและไม่อนุญาติให้ลบรายการ
        If cmd_excuteScalar() >= 1 Then
            msg_confirm("กลุ่มลูกค้า " + txt_Delete_Grp_Name.Text + " เคยถูกนำไปผูกกับชื่อแล้ว คุณไม่ควรลบรายการนี้ออก ! ( คุณสามารถสร้างชื่อใหม่ หรือแก้ใขชื่อกลุ่มได้ )", "แจ้งเตือน")
        Else
            'ถ้ายังไม่ถูกใช้ จะถามยืนยัน และ ลบให้

            If confirm("คุณต้องการลบ ชื่อกลุ่มลูกค้า   " + txt_Delete_Grp_Name.Text + "  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            Sql = "delete from tb_Customer_Group where Grp_Cus_Name = '" + txt_Delete_Grp_Name.Text.Replace("'", "''") + "'"

            ' Zero deleted rows, e.g. an empty delete box or a name already gone, is reported and
            ' the list is left alone.
            If cmd_excuteNonquery() = 0 Then
                msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
                Exit Sub
            Else
                PlaySoundEffect_Delete()
                msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
                txt_Edit_Grp_Name.Clear()
                txt_Delete_Grp_Name.Clear()
                Reset_Listview()
                txt_Ad_Grp_Name.Focus()
            End If
        End If
    End Sub

    Private Sub frm_Customer_Group_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        'เช็ค ถ้าหน้า ลูกค้าใหม่ เปิดอยู่ จะอัพเดต
        If frm_New_Customer.Visible Then
            Sql = "select Grp_Cus_Name from tb_Customer_Group"
            cmd_excuteComboBoxAndListBox(frm_New_Customer.Comb_grp_Cus)
        End If


    End Sub
End Class
