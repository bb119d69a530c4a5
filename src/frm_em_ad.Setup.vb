' Sets up the employee form: on load it styles three grids alike and makes the employee ID box
' read-only, so the ID can only come from its button, which computes the next number from the
' employee table. Choosing a category looks up its id through M_cd, and the check boxes act as
' mutually exclusive options. Every M_cd query works by setting Sql and then calling an execute
' method, so Sql must be assigned immediately before each call.
Imports DevExpress.XtraEditors.Controls
Partial Public Class frm_em_ad
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frm_em_ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        SetDataGridViewProperties(DataGridView1)
        SetDataGridViewProperties(DataGridView2)
        SetDataGridViewProperties(DataGridView3)

        Me.txt_Em_ID.ReadOnly = True

    End Sub


    Private Sub Combo_category_Division_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_category_Division.SelectedIndexChanged
        ' Only selections the user makes on a focused combo trigger the lookup, so filling or
        ' setting it from code runs no query.
        If Combo_category_Division.Focused Then
            ' Single quotes are doubled so a category name containing an apostrophe does not end
            ' the SQL string literal early.
            M_cd.Sql = "select category_id from TB_Emproyee_Category where category_name='" & Replace(CStr(Combo_category_Division.SelectedItem), "'", "''") & "'"
            lbl_category_id.Text = M_cd.cmd_excuteScalar
        End If
    End Sub

    Public Sub SetDataGridViewProperties(dgv As DataGridView)
        With dgv
            .Font = New Font("Tahoma", 10, FontStyle.Regular) ' ตั้งค่าฟอนต์เริ่มต้น
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular) ' ตั้งค่าฟอนต์ของส่วนหัวคอลัมน์

            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            ' Each grid must already have at least three columns when the form loads, or these
            ' index lookups throw.
            .Columns(0).Width = 50
            .Columns(1).Width = 50
            .Columns(2).Width = 50
        End With
    End Sub


    Private Sub txt_ID_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_Em_ID.ButtonClick
        genarate_ID_Auto()
    End Sub
    Friend Sub genarate_ID_Auto()
        Dim obj As DataTable
        Try
            M_cd.Sql = "select count(*) from TB_Emproyee"
            ' An empty table skips the lookup and starts numbering at EM0001.
            If M_cd.cmd_excuteScalar > 0 Then
                ' The last four characters are sorted as text, which orders correctly while they
                ' are zero-padded, e.g. EM0041 gives "0041".
                M_cd.Sql = "select TOP(1) Right(Em_ID,4)as MaxID from TB_Emproyee Order by MaxID DESC"
                obj = M_cd.cmd_excuteTeDataTable
                ' "0041" converts to 41, plus one gives 42, padded to "EM0042".
                Maxid = obj.Rows(0)("Maxid") + 1
                txt_Em_ID.Text = "EM" & Maxid.ToString.PadLeft(4, "0"c)
            Else
                Maxid = 1
                txt_Em_ID.Text = "EM" & "0001"

            End If
        Catch ex As Exception
            ' On failure the error is shown in a message and the ID box keeps whatever it held.
            M_cd.msg_confirm(" รันหมายเลขผิดพลาด !" & ex.Message, "แจ้งเตือน")

        End Try
    End Sub

    Private Sub Btn_SMT_Open_Click(sender As Object, e As EventArgs) Handles Btn_SMT_Open.Click
        ' Opens the menu just below the button's bottom-left corner.
        ContextMenuStrip1.Show(Btn_SMT_Open, 0, Btn_SMT_Open.Height)

    End Sub

    Private Sub Btn_Open_Smart_Card_Click(sender As Object, e As EventArgs) Handles Btn_Open_Smart_Card.Click
        With frm_Smart_Card_ID
            .Text = "ข้อมูลพนักงาน"
            .ShowDialog()
        End With
    End Sub


    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        If CheckEdit1.Checked = True Then
            ' Unchecking the others re-fires their handlers, but those act only when becoming
            ' checked, so this does not loop; only option 1 clears TextBox5 to TextBox7.
            CheckEdit2.Checked = False  ' ทำให้ CheckBox 2 ยกเลิกการเลือก
            CheckEdit3.Checked = False
            CheckEdit4.Checked = False
            TextBox5.Text = ""
            TextBox6.Text = ""
            TextBox7.Text = ""


        End If
    End Sub

    Private Sub CheckEdit2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit2.CheckedChanged
        If CheckEdit2.Checked = True Then
            CheckEdit1.Checked = False
            CheckEdit3.Checked = False
            CheckEdit4.Checked = False
        End If
    End Sub

    Private Sub CheckEdit3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit3.CheckedChanged
        If CheckEdit3.Checked = True Then
            CheckEdit1.Checked = False
            CheckEdit2.Checked = False
            CheckEdit4.Checked = False
        End If
    End Sub


End Class
