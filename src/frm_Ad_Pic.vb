''' <summary>
''' The pictures attached to one bill (tb_Book_Bank_Pic, keyed by Lbl_Bills): Search_Pic shows
''' them, Btn_Add_Pic attaches an image file under its file name, Btn_Del_Pic removes the
''' selected one.
''' </summary>
Public Class frm_Ad_Pic

    Private Sub frm_Ad_Pic_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
    End Sub

    ''' <summary>
    ''' Every query in this form goes through here, so all reads and writes use the same connection:
    ''' Cn when the switch setting is empty, Cn2 otherwise.
    ''' </summary>
    Private Function New_Command(query As String) As SqlClient.SqlCommand
        connect()
        Return New SqlClient.SqlCommand(query, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
    End Function

    Friend Sub Search_Pic()
        Dim command = New_Command("select NamePic, Pic from tb_Book_Bank_Pic where Bills=@Bills")
        command.Parameters.AddWithValue("@Bills", Lbl_Bills.Text)
        Dim dt As New DataTable
        dt.Load(command.ExecuteReader())
        ' Both collections are cleared together so each list item's image index, taken as the
        ' image count minus one, matches the picture added just before it.
        ListView1.Items.Clear()
        ImageList1.Images.Clear()
        For Each r As DataRow In dt.Rows
            Dim img As Image = My.Resources.icon_nopicture
            ' A picture whose bytes cannot be read as an image keeps the placeholder, so one bad
            ' row does not stop the rest from loading.
            Try
                img = Image.FromStream(New IO.MemoryStream(CType(r("Pic"), Byte())))
            Catch ex As Exception
            End Try
            ImageList1.Images.Add(img)
            ListView1.Items.Add(r("NamePic").ToString, ImageList1.Images.Count - 1)
        Next
    End Sub

    Private Sub Btn_Add_Pic_Click(sender As Object, e As EventArgs) Handles Btn_Add_Pic.Click
        ' OrElse means the file dialog is never shown when no bill is set.
        If Lbl_Bills.Text = "" OrElse OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim command = New_Command("insert into tb_Book_Bank_Pic (Bills, NamePic, Pic) values (@Bills, @NamePic, @Pic)")
        command.Parameters.AddWithValue("@Bills", Lbl_Bills.Text)
        ' Only the file name is stored, so the delete below, which matches on bill and name,
        ' removes every row of that bill sharing the name.
        command.Parameters.AddWithValue("@NamePic", IO.Path.GetFileName(OpenFileDialog1.FileName))
        command.Parameters.Add("@Pic", SqlDbType.VarBinary).Value = IO.File.ReadAllBytes(OpenFileDialog1.FileName)
        If command.ExecuteNonQuery() = 0 Then
            msg_confirm("บันทึกรูปภาพไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        End If
        Search_Pic()
    End Sub

    Private Sub Btn_Del_Pic_Click(sender As Object, e As EventArgs) Handles Btn_Del_Pic.Click
        If ListView1.SelectedItems.Count = 0 Then Exit Sub
        Dim name As String = ListView1.SelectedItems(0).Text
        If confirm("คุณต้องการลบรูปภาพ (" & name & ") ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        Dim command = New_Command("delete from tb_Book_Bank_Pic where Bills=@Bills AND NamePic=@NamePic")
        command.Parameters.AddWithValue("@Bills", Lbl_Bills.Text)
        command.Parameters.AddWithValue("@NamePic", name)
        ' The affected row count is not checked; the list is reloaded either way.
        command.ExecuteNonQuery()
        Search_Pic()
    End Sub
End Class
