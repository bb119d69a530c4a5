''' <summary>
''' The holidays the calendars show (tb_Holiday: FT_Date, Day_Detail, Color ดำ/แดง/เขียว).
''' Btn_Save stores the day of DateTimePicker1 (replacing what that day had), Btn_Delete removes
''' the selected row. CREATE_TBLE_tb_Holiday makes the table where it is missing.
''' </summary>
Public Class frm_Holiday

    ''' <summary>
    ''' OBJECT_ID with type U finds an existing user table, so calling this again changes nothing;
    ''' all three columns allow null.
    ''' </summary>
    Friend Sub CREATE_TBLE_tb_Holiday()
        M_cd.Sql = "IF OBJECT_ID('dbo.tb_Holiday','U') IS NULL CREATE TABLE dbo.tb_Holiday (FT_Date datetime NULL, Color nvarchar(255) NULL, Day_Detail nvarchar(255) NULL)"
        M_cd.cmd_excuteNonquery()
    End Sub

    Private Sub frm_Holiday_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' The list-only style keeps Color to the three added entries, and index 1 preselects the
        ' second one.
        Combo_Color.DropDownStyle = ComboBoxStyle.DropDownList
        Combo_Color.Items.Clear()
        Combo_Color.Items.AddRange({"ดำ", "แดง", "เขียว"})
        Combo_Color.SelectedIndex = 1
        DataGridView1.Columns(0).FillWeight = 20
        DataGridView1.Columns(2).FillWeight = 150
        Get_Data()
    End Sub

    ''' <summary>
    ''' connect() runs before the command is made, which is bound to Cn when the connection setting
    ''' is empty and to Cn2 otherwise.
    ''' </summary>
    Private Function New_Command(query As String) As SqlClient.SqlCommand
        M_cd.connect()
        Return New SqlClient.SqlCommand(query, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
    End Function

    Private Sub Get_Data()
        Dim dt As New DataTable
        dt.Load(New_Command("select FT_Date, Day_Detail, Color from tb_Holiday Order by FT_Date DESC").ExecuteReader())
        ' The grid is rebuilt each time, newest day first, numbered from 1.
        DataGridView1.Rows.Clear()
        For i As Integer = 0 To dt.Rows.Count - 1
            Dim row As Integer = DataGridView1.Rows.Add(i + 1, Format(dt.Rows(i)("FT_Date"), "dd MMMM yyyy"), dt.Rows(i)("Day_Detail").ToString, dt.Rows(i)("Color").ToString)
            ' The raw date goes into Tag so a delete matches FT_Date exactly, not the formatted
            ' text shown in the cell.
            DataGridView1.Rows(row).Tag = CDate(dt.Rows(i)("FT_Date"))
        Next
    End Sub

    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click
        If Txt_Day_Detail.Text = "" Then
            M_cd.msg_confirm("กรุณาระบุรายละเอียดวันหยุด !", "แจ้งเตือน")
            Txt_Day_Detail.Focus()
            Exit Sub
        End If
        ' The day's rows are deleted before the insert, so saving the same day twice leaves only
        ' the newest entry. Value.Date drops the time part, so saves made at different times of
        ' one day still match.
        Dim command = New_Command("delete from tb_Holiday where FT_Date=@FT_Date")
        command.Parameters.AddWithValue("@FT_Date", DateTimePicker1.Value.Date)
        command.ExecuteNonQuery()
        command = New_Command("insert into tb_Holiday (FT_Date, Color, Day_Detail) values (@FT_Date, @Color, @Day_Detail)")
        command.Parameters.AddWithValue("@FT_Date", DateTimePicker1.Value.Date)
        command.Parameters.AddWithValue("@Color", Combo_Color.Text)
        command.Parameters.AddWithValue("@Day_Detail", Txt_Day_Detail.Text)
        command.ExecuteNonQuery()
        Txt_Day_Detail.Text = ""
        Get_Data()
    End Sub

    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        If M_cd.confirm("คุณต้องการลบวันหยุด " & DataGridView1.CurrentRow.Cells(1).Value & " ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        Dim command = New_Command("delete from tb_Holiday where FT_Date=@FT_Date")
        ' The row's Tag supplies the date set in Get_Data.
        command.Parameters.AddWithValue("@FT_Date", DataGridView1.CurrentRow.Tag)
        command.ExecuteNonQuery()
        Get_Data()
    End Sub
End Class
