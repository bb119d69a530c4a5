' Saves and reloads an employee's three detail grids and one picture, all keyed by the ID in
' txt_Em_ID, and moves the cursor between entry fields when Enter is pressed. Every database step
' goes through the shared M_cd object: its Sql text, its cmd command and a connection picked by
' My.Settings.Swicht_ConnectionString_Control (empty selects Cn, anything else Cn2). Saving is
' delete-then-insert: Gridview_insert_update and insert_Em_pic clear the stored rows first, and
' Reset_gridview later reads them back into the grids. The picture handlers replace or clear
' PictureBox1.Image, dispose the old image, and then call Check_Open_Btn_Pic so the buttons match
' the picture box.
Imports System.IO
Imports DevExpress.XtraEditors

Partial Public Class frm_em_ad
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Saves the three detail grids by clearing each employee's old rows in TB_Emproyee_G1, G2 and
    ''' G3, then inserting the rows now in the grids. A table whose delete fails (the helper shows
    ''' the error and returns -1) gets no inserts, so its old rows are not duplicated.
    ''' </summary>
    Private Sub Gridview_insert_update()
        ' The flags start False, so a delete that throws rather than returning -1 also blocks the
        ' inserts for its table.
        Dim g1_ok, g2_ok, g3_ok As Boolean
        Try
            '*ลบข้อมูลก่อน
            M_cd.Sql = "delete from TB_Emproyee_G1 where Em_ID = '" & Me.txt_Em_ID.Text.Replace("'", "''") & "'"
            ' The test is >= 0, so deleting zero rows still counts as success and a new employee
            ' with nothing stored still gets its rows inserted.
            g1_ok = M_cd.cmd_excuteNonquery() >= 0
        Catch ex As Exception

        End Try

        Try
            '*ลบข้อมูลก่อน
            M_cd.Sql = "delete from TB_Emproyee_G2 where Em_ID = '" & Me.txt_Em_ID.Text.Replace("'", "''") & "'"
            g2_ok = M_cd.cmd_excuteNonquery() >= 0
        Catch ex As Exception

        End Try
        Try
            '*ลบข้อมูลก่อน
            M_cd.Sql = "delete from TB_Emproyee_G3 where Em_ID = '" & Me.txt_Em_ID.Text.Replace("'", "''") & "'"
            g3_ok = M_cd.cmd_excuteNonquery() >= 0
        Catch ex As Exception

        End Try

        'อัพเดท TB_Emproyee_G1
        Try
            ' If an insert for G1 fails, the error is shown and G2 and G3 are still saved.
            M_cd.connect()
            With DataGridView1
                For R = 0 To .Rows.Count - 1
                    ' Rows whose cell 3 is empty are skipped, including a cell never filled,
                    ' because Nothing compares equal to "" here. Cell 2 is only the running number
                    ' set by Reset_gridview and is not saved.
                    If g1_ok AndAlso .Rows(R).Cells(3).Value <> "" Then
                        M_cd.Sql = "insert into TB_Emproyee_G1 (Em_ID,Em_1,Em_2,Em_3,Em_4,Em_5) " &
                        "values(@Em_ID,@Em_1,@Em_2,@Em_3,@Em_4,@Em_5)"
                        ' The connection is chosen again for each row, so a change to the setting
                        ' takes effect on the next command.
                        If My.Settings.Swicht_ConnectionString_Control = "" Then
                            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                        Else
                            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                        End If

                        M_cd.cmd.Parameters.Clear()
                        ' The ID is passed as a parameter here, so it needs no quote doubling,
                        ' unlike the delete above.
                        M_cd.cmd.Parameters.AddWithValue("Em_ID", Me.txt_Em_ID.Text)
                        ' Cells 3 to 7 map in order to Em_1 to Em_5, the same columns
                        ' Reset_gridview loads back into those cells.
                        M_cd.cmd.Parameters.AddWithValue("Em_1", .Rows(R).Cells(3).Value)
                        M_cd.cmd.Parameters.AddWithValue("Em_2", .Rows(R).Cells(4).Value)
                        M_cd.cmd.Parameters.AddWithValue("Em_3", .Rows(R).Cells(5).Value)
                        M_cd.cmd.Parameters.AddWithValue("Em_4", .Rows(R).Cells(6).Value)
                        M_cd.cmd.Parameters.AddWithValue("Em_5", .Rows(R).Cells(7).Value)

                        ' One statement runs per row. If it throws, the loop for this grid stops,
                        ' and rows inserted before the failure stay in the table.
                        M_cd.cmd.ExecuteNonQuery()
                    End If
                Next
            End With
        Catch ex As Exception
            M_cd.msg_confirm("ไม่สามารถบันทึกข้อมูล TB_Emproyee_G1 ได้ ! " & ex.Message, "แจ้งเตือน")
        End Try

        'อัพเดท TB_Emproyee_G2
        Try
            M_cd.connect()
            With DataGridView2
                For R = 0 To .Rows.Count - 1
                    If g2_ok AndAlso .Rows(R).Cells(3).Value <> "" Then
                        M_cd.Sql = "insert into TB_Emproyee_G2 (Em_ID,Em_1,Em_2,Em_3,Em_4,Em_5) " &
                        "values(@Em_ID,@Em_1,@Em_2,@Em_3,@Em_4,@Em_5)"
                        If My.Settings.Swicht_ConnectionString_Control = "" Then
                            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                        Else
                            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                        End If

                        M_cd.cmd.Parameters.Clear()
                        M_cd.cmd.Parameters.AddWithValue("Em_ID", Me.txt_Em_ID.Text)
                        M_cd.cmd.Parameters.AddWithValue("Em_1", .Rows(R).Cells(3).Value)
                        M_cd.cmd.Parameters.AddWithValue("Em_2", .Rows(R).Cells(4).Value)
                        M_cd.cmd.Parameters.AddWithValue("Em_3", .Rows(R).Cells(5).Value)
                        M_cd.cmd.Parameters.AddWithValue("Em_4", .Rows(R).Cells(6).Value)
                        M_cd.cmd.Parameters.AddWithValue("Em_5", .Rows(R).Cells(7).Value)

                        M_cd.cmd.ExecuteNonQuery()
                    End If
                Next
            End With
        Catch ex As Exception
            M_cd.msg_confirm("ไม่สามารถบันทึกข้อมูล TB_Emproyee_G2 ได้ ! " & ex.Message, "แจ้งเตือน")
        End Try

        'อัพเดท TB_Emproyee_G3
        Try
            With DataGridView3
                For R = 0 To .Rows.Count - 1
                    ' G3 has a single value column: cell 3 goes to Em_1.
                    If g3_ok AndAlso .Rows(R).Cells(3).Value <> "" Then
                        M_cd.Sql = "insert into TB_Emproyee_G3 (Em_ID,Em_1) " &
                        "values(@Em_ID,@Em_1)"
                        If My.Settings.Swicht_ConnectionString_Control = "" Then
                            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                        Else
                            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                        End If

                        M_cd.cmd.Parameters.Clear()
                        M_cd.cmd.Parameters.AddWithValue("Em_ID", Me.txt_Em_ID.Text)
                        M_cd.cmd.Parameters.AddWithValue("Em_1", .Rows(R).Cells(3).Value)

                        M_cd.cmd.ExecuteNonQuery()
                    End If
                Next
            End With
        Catch ex As Exception
            M_cd.msg_confirm("ไม่สามารถบันทึกข้อมูล TB_Emproyee_G1 ได้ ! " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the three grids from the database for the current ID. Each grid is cleared and
    ''' refilled in the order rows are returned, and Gridview1/2/3_adnew_rows is called when nothing
    ''' is stored.
    ''' </summary>
    Friend Sub Reset_gridview()
        With Me.DataGridView1
            M_cd.Sql = String.Format("select * from TB_Emproyee_G1 Where Em_ID='" & txt_Em_ID.Text.Replace("'", "''") & "'")
            Dim dtG1 As DataTable = M_cd.cmd_excuteTeDataTable
            .Rows.Clear()
            If dtG1.Rows.Count > 0 Then

                For R = 0 To dtG1.Rows.Count - 1
                    .Rows.Add()
                    .Rows(R).Height = 28
                    ' Cell 2 holds a 1-based row number; for example, the third stored record
                    ' shows 3.
                    .Rows(R).Cells(2).Value = R + 1
                    ' ToString turns a NULL column into "". A stored row whose Em_1 is NULL
                    ' therefore loads with an empty cell 3 and is not written back on the next
                    ' save.
                    .Rows(R).Cells(3).Value = dtG1.Rows(R)("Em_1").ToString
                    .Rows(R).Cells(4).Value = dtG1.Rows(R)("Em_2").ToString
                    .Rows(R).Cells(5).Value = dtG1.Rows(R)("Em_3").ToString
                    .Rows(R).Cells(6).Value = dtG1.Rows(R)("Em_4").ToString
                    .Rows(R).Cells(7).Value = dtG1.Rows(R)("Em_5").ToString
                Next R
            Else
                ' When the employee has no stored rows, the grid is left to Gridview1_adnew_rows
                ' after the clear above.
                Gridview1_adnew_rows()
            End If
        End With

        With Me.DataGridView2
            M_cd.Sql = String.Format("select * from TB_Emproyee_G2 Where Em_ID='" & txt_Em_ID.Text.Replace("'", "''") & "'")
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
            .Rows.Clear()
            If dt.Rows.Count > 0 Then

                For R = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(R).Height = 28
                    .Rows(R).Cells(2).Value = R + 1
                    .Rows(R).Cells(3).Value = dt.Rows(R)("Em_1").ToString
                    .Rows(R).Cells(4).Value = dt.Rows(R)("Em_2").ToString
                    .Rows(R).Cells(5).Value = dt.Rows(R)("Em_3").ToString
                    .Rows(R).Cells(6).Value = dt.Rows(R)("Em_4").ToString
                    .Rows(R).Cells(7).Value = dt.Rows(R)("Em_5").ToString
                Next R
            Else
                Gridview2_adnew_rows()
            End If
        End With

        With Me.DataGridView3
            M_cd.Sql = String.Format("select * from TB_Emproyee_G3 Where Em_ID='" & txt_Em_ID.Text.Replace("'", "''") & "'")
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
            .Rows.Clear()
            If dt.Rows.Count > 0 Then

                For R = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(R).Height = 28
                    .Rows(R).Cells(2).Value = R + 1
                    .Rows(R).Cells(3).Value = dt.Rows(R)("Em_1").ToString
                Next R
            Else
                Gridview3_adnew_rows()
            End If
        End With
    End Sub

    ''' <summary>
    ''' Select is always enabled, while delete and export are enabled only when PictureBox1 holds an
    ''' image. Call this after every change to the image.
    ''' </summary>
    Friend Sub Check_Open_Btn_Pic()
        If Me.PictureBox1.Image Is Nothing Then
            btn_Selec_Pic.Enabled = True
            btn_Del_Pic.Enabled = False
            btn_Sen_Pic.Enabled = False
        Else
            btn_Selec_Pic.Enabled = True
            btn_Del_Pic.Enabled = True
            btn_Sen_Pic.Enabled = True
        End If
    End Sub

    Private Sub btn_Selec_Pic_Click(sender As Object, e As EventArgs) Handles btn_Selec_Pic.Click
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                ' If loading fails, the error is shown and the previous image and the button states
                ' stay as they were.
                Dim oldImage As Image = PictureBox1.Image
                ' Copying into a new Bitmap and then disposing the image read from the file
                ' releases the lock Image.FromFile keeps on the file.
                Using img As Image = Image.FromFile(OpenFileDialog1.FileName)
                    PictureBox1.Image = New Bitmap(img)
                End Using
                ' The old image is disposed only after the new one is assigned, so the picture box
                ' never holds a disposed image.
                If oldImage IsNot Nothing Then oldImage.Dispose()
                Check_Open_Btn_Pic()
            Catch ex As Exception
                M_cd.msg_error(ex.Message, "ผิดพลาด")

            End Try
        End If

    End Sub

    Private Sub btn_Del_Pic_Click_1(sender As Object, e As EventArgs) Handles btn_Del_Pic.Click
        ' The same order applies here: detach the image first, then dispose it.
        Dim oldImage As Image = PictureBox1.Image
        PictureBox1.Image = Nothing
        If oldImage IsNot Nothing Then oldImage.Dispose()
        Check_Open_Btn_Pic()
    End Sub

    Private Sub btn_Sen_Pic_Click_1(sender As Object, e As EventArgs) Handles btn_Sen_Pic.Click
        ' The file is always written in JPEG format, whatever extension the user types.
        SaveFileDialog1.Filter = "Image File (*.jpg, *.jpeg, *.JPG, *.JPEG)|*.jpg;*.jpeg;*.JPG;*.JPEG"
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Because Check_Open_Btn_Pic enables this button only when an image is shown, Image is
            ' set when this runs.
            PictureBox1.Image.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
            M_cd.msg_ok("OK", "สำเร็จ")
        End If
    End Sub

    ''' <summary>
    ''' Replaces the stored picture for the current ID. It deletes the old row and then, if an image
    ''' is shown, inserts a resized BMP copy; with no image, the employee simply ends up with no
    ''' picture row.
    ''' </summary>
    Private Sub insert_Em_pic()
        Cursor.Current = Cursors.WaitCursor
        Try
            '*ลบข้อมูลก่อน
            M_cd.Sql = "delete from TB_Emproyee_pic where Em_ID = '" & Me.txt_Em_ID.Text.Replace("'", "''") & "'"
            ' A failed delete (the helper shows the error and returns -1) inserts no second row.
            If M_cd.cmd_excuteNonquery() < 0 Then Exit Sub
        Catch ex As Exception

        End Try
        If PictureBox1.Image IsNot Nothing Then
            ' The insert uses the same connection rule as the grid saves.
            M_cd.connect()
            M_cd.Sql = "insert into TB_Emproyee_pic (Em_ID,Em_pic) " &
            "values(@Em_ID,@Em_pic)"

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If
            M_cd.cmd.Parameters.Clear()
            M_cd.cmd.Parameters.AddWithValue("Em_ID", Me.txt_Em_ID.Text)

            Dim srcImage As Image = PictureBox1.Image
            Dim pictureBitMap As New Bitmap(srcImage)

            ' The target size comes from the ComboBox1 (width) and ComboBox2 (height) text.
            Dim Img_W As Integer = ComboBox1.Text
            Dim Img_H As Integer = ComboBox2.Text
            Dim Img_FORM As String = ComboBox3.SelectedItem

            Dim with_ic As Integer = Val(Img_W)
            Dim hight_ic As Integer = Val(Img_H)

            ' The source is stretched to exactly the chosen size without keeping its aspect ratio.
            ' For example, 800×600 drawn into 150×200 is scaled by 0.1875 across and about 0.333
            ' down.
            Dim pic As New Bitmap(with_ic, hight_ic)
            Dim grp As Graphics = Graphics.FromImage(pic)
            grp.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            grp.DrawImage(pictureBitMap, New Rectangle(0, 0, with_ic, hight_ic), New Rectangle(0, 0, pictureBitMap.Width, pictureBitMap.Height), GraphicsUnit.Pixel)
            grp.Dispose()
            pictureBitMap.Dispose()

            Dim mstream As New System.IO.MemoryStream
            ' The bytes are always stored in BMP format, whatever ComboBox3 holds, so the blob
            ' grows with width times height.
            pic.Save(mstream, System.Drawing.Imaging.ImageFormat.Bmp)
            Dim arrImage() As Byte = mstream.ToArray
            mstream.Dispose()
            pic.Dispose()

            M_cd.cmd.Parameters.AddWithValue("Em_pic", arrImage)
            Dim cou As Integer = M_cd.cmd.ExecuteNonQuery
            ' If the insert reports zero affected rows, a warning is shown.
            If cou = 0 Then
                M_cd.msg_confirm("เพิ่มข้อมูล pic ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            Else
            End If
        Else
        End If
    End Sub

    ''' <summary>
    ''' Pressing Enter in each field marks the key handled and moves focus on. The chain runs: smart
    ''' card ID, last name, Add1 to Add7, post ID, phone, email, book name, book number, bank name,
    ''' TextBox8, TextBox11.
    ''' </summary>
    Private Sub Txt_SmartCard_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_SmartCard_ID.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Marking the key handled stops the Enter character from reaching the text box.
            e.Handled = True
            txt_Name_Last.Focus()
        End If
    End Sub

    Private Sub txt_Name_Last_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Name_Last.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Add1.Focus()
        End If
    End Sub

    Private Sub Txt_Add1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add1.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Add2.Focus()
        End If
    End Sub

    Private Sub Txt_Add2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add2.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Add3.Focus()
        End If
    End Sub

    Private Sub Txt_Add3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add3.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Add4.Focus()
        End If
    End Sub

    Private Sub Txt_Add4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add4.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Add5.Focus()
        End If
    End Sub

    Private Sub Txt_Add5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add5.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Add6.Focus()
        End If
    End Sub

    Private Sub Txt_Add6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add6.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Add7.Focus()
        End If
    End Sub

    Private Sub Txt_Add7_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Add7.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Post_ID.Focus()
        End If
    End Sub

    Private Sub Txt_Post_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Post_ID.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            txt_Phone.Focus()
        End If
    End Sub

    Private Sub txt_Phone_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Phone.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            txt_Email.Focus()
        End If
    End Sub

    Private Sub txt_Email_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Email.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Book_Name.Focus()
        End If
    End Sub

    Private Sub Txt_Book_Name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Book_Name.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Book_Number.Focus()
        End If
    End Sub

    Private Sub Txt_Book_Number_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Book_Number.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Txt_Bank_Name.Focus()
        End If
    End Sub

    Private Sub Txt_Bank_Name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Bank_Name.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            TextBox8.Focus()
        End If
    End Sub

    Private Sub TextBox8_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox8.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            TextBox11.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The detail panel is kept 600 taller than the form, and the scroll area 710 shorter than the
    ''' panel, that is 110 shorter than the form. For example, a 700-high form gives a panel of 1300
    ''' and a scroll area of 590.
    ''' </summary>
    Private Sub frm_em_ad_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        PanelControl2_detail.Height = Me.Height + 600
        XtraScrollableControl1.Height = PanelControl2_detail.Height - 710
    End Sub

End Class
