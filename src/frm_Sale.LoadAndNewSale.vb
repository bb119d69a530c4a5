' Fills the username and status filters from the database, applies the logged-in user's flags,
' sets the default date range and then runs the bill search when the form loads. A button click
' presets the new-sale form with today's dates, the current user and saved settings, then opens
' it.
Partial Public Class frm_Sale
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frm_Sale_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GroupControl2_Serial.Width = 0
        Sql = ("select Username from tb_User_Account")
        cmd_excuteComboBoxAndListBox(ComboBox_Username)
        ComboBox_Username.Items.Add("ทั้งหมด")

        ' Doubling any single quote keeps the username inside the SQL literal. Rows(0) below
        ' throws if no account row matches.
        Sql = ("select * from tb_User_Account where Username='" & Replace(Frm_main.StatusLabel_Username.Text, "'", "''") & "'")
        Dim Dt As DataTable = cmd_excuteTeDataTable()

        Chk_3 = Dt.Rows(0)("CHK_3").ToString
        Chk_11 = Dt.Rows(0)("CHK_11").ToString
        Chk_13 = Dt.Rows(0)("CHK_13").ToString

        ' A flag enables its control only when it is exactly "1".
        If Chk_3 = "1" Then
            ComboBox_Username.Enabled = True
        Else
            ComboBox_Username.Text = Frm_main.StatusLabel_Username.Text
            ComboBox_Username.Enabled = False
        End If

        If Chk_11 = "1" Then
            DateTimePicker1.Enabled = True
        Else
            DateTimePicker1.Enabled = False
        End If

        ' The default range runs from the month's first day to its last.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today())
        DateTimePicker2.Value = GetLastDayOfMonth(Today())

        Sql = ("SELECT DISTINCT SA_Status FROM tb_Sale ORDER BY SA_Status")
        cmd_excuteComboBoxAndListBox(ComboBox_Status)
        ComboBox_Status.Items.Add("ทั้งหมด")
        ComboBox_Status.Text = "ทั้งหมด"


        ' The search runs last so it sees the filters and dates set above.
        Search_data_bill()
    End Sub

    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        PlaySoundEffect_Click()

        ' The cursor is reset after the Try, so it returns to default even when an error is
        ' caught.
        Cursor.Current = Cursors.WaitCursor
        Try
            With frm_New_Sale
                .DateTimePicker1_Sale.Value = Today
                .DateTimePicker2_Receipet.Value = Today

                If My.Settings.Open_Date = "ON" Then
                    .Chk_Open_Date.Checked = True
                Else
                    .Chk_Open_Date.Checked = False
                End If

                .Combo_Username.Text = Frm_main.StatusLabel_Username.Text

                .Combo_Remark.Text = My.Settings.Remark_Receipe
            End With

            ' The value "1" opens the form modally; any other value passes it to the main form's
            ' showform.
            If My.Settings.Ful_Sc_frm_New_Sale = "1" Then
                frm_New_Sale.ShowDialog()
            Else
                Frm_main.showform(frm_New_Sale)
            End If
        Catch ex As Exception
            msg_confirm("Chk ค่าการแก้ไขวันที่ " & ex.Message, "แจ้งเตือน")
        End Try
        Cursor.Current = Cursors.Default
    End Sub
End Class
