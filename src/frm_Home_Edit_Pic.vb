' Lets the user load a picture from disk, clear it or export it as JPEG, and then write either
' that picture or a status value to the TB_Home row whose H_ID is in Txt_H_ID. Check_Open_Btn_Pic
' is called after each picture change to keep the buttons in step with the PictureBox. The save
' button chooses its update by whether GroupBox2_pic is enabled. It uses the shared connect, Sql,
' cmd, Cn and Cn2 members. After a successful update, the main project form refreshes through
' Home_Name if it is visible, and this form closes.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Data.SqlClient
Imports System.IO

Public Class frm_Home_Edit_Pic
    Private Sub frm_Home_Edit_Pic_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Icon = My.Resources.Home_icon
    End Sub

    ''' <summary>
    ''' Select is enabled in both branches, while delete and export are enabled only when a picture
    ''' is loaded, so export never runs with an empty PictureBox.
    ''' </summary>
    Friend Sub Check_Open_Btn_Pic()
        If PictureBox1.Image Is Nothing Then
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
        Dim filename As String
        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            ' If the file cannot be loaded, the error is shown and the previous picture stays.
            Try
                filename = OpenFileDialog1.FileName
                ' The old image is kept and disposed only after the new one is assigned, so a
                ' failed load leaves the current picture untouched.
                Dim oldImage As Image = PictureBox1.Image
                Using img As Image = Image.FromFile(filename)
                    ' Copying into a new Bitmap lets the Using block dispose the image that was
                    ' read from the file. The PictureBox then holds no link to the file it came
                    ' from.
                    PictureBox1.Image = New Bitmap(img)
                End Using
                If oldImage IsNot Nothing Then oldImage.Dispose()
                Check_Open_Btn_Pic()
            Catch ex As Exception
                M_cd.msg_error(ex.Message, "ผิดพลาด")

            End Try
        End If
    End Sub

    Private Sub btn_Del_Pic_Click_1(sender As Object, e As EventArgs) Handles btn_Del_Pic.Click
        ' The picture is detached from the PictureBox before it is disposed, so the control is
        ' never left showing a disposed image.
        Dim oldImage As Image = PictureBox1.Image
        PictureBox1.Image = Nothing
        If oldImage IsNot Nothing Then oldImage.Dispose()
        Check_Open_Btn_Pic()
    End Sub

    Private Sub btn_Sen_Pic_Click_1(sender As Object, e As EventArgs) Handles btn_Sen_Pic.Click
        SaveFileDialog1.Filter = "Image File (*.jpg, *.jpeg, *.JPG, *.JPEG)|*.jpg;*.jpeg;*.JPG;*.JPEG" ' บางสกุลไฟล์สามารถปรับแต่งได้
        If (SaveFileDialog1.ShowDialog = DialogResult.OK) Then
            ' The image is always encoded as JPEG, whatever extension the user types in the
            ' dialog.
            PictureBox1.Image.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
            msg_ok("OK", "สำเร็จ")
        Else
            Exit Sub
        End If

    End Sub

    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        Cursor.Current = Cursors.WaitCursor
        connect()

        If GroupBox2_pic.Enabled = True Then

            If confirm("คุณต้องการ Update รูปภาพ ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                Exit Sub
            End If

            ' With no picture the statement has no @H_Pic placeholder, which is why H_Pic is added
            ' further down only when an image exists.
            If PictureBox1.Image Is Nothing Then
                Sql = "Update TB_Home Set H_Pic=null Where H_ID=@H_ID"
            Else
                Sql = "Update TB_Home Set H_Pic=@H_Pic Where H_ID=@H_ID"
            End If

            ' An empty setting selects Cn, and any other value selects Cn2. The status branch
            ' below uses the same rule.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If

            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("H_ID", Txt_H_ID.Text)
            If PictureBox1.Image IsNot Nothing Then
                Cursor.Current = Cursors.WaitCursor
                Dim img As Image = PictureBox1.Image
                Dim Bmp As Bitmap
                Dim ImgFormat As String
                'รายการสำหรับ บีบอัดรูป

                Bmp = New Bitmap(img)
                Dim Width As Integer = Me.ComboBox1.Text
                Dim Width2 As Integer = Me.ComboBox2.Text
                ImgFormat = Me.ComboBox3.SelectedItem
                Dim NewWidth As Integer = Val(Width)
                Dim NewHeight As Integer = Val(Width2)
                ' The target size comes straight from the two combo boxes, and the whole source is
                ' stretched into it. For example, a 1600x900 picture with 800 and 600 entered
                ' becomes 800x600, so its aspect ratio changes.
                Dim newBmp As New Bitmap(NewWidth, NewHeight)
                Dim newG As Graphics = Graphics.FromImage(newBmp)
                newG.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                newG.DrawImage(Bmp, New Rectangle(0, 0, NewWidth, NewHeight), New Rectangle(0, 0, Bmp.Width, Bmp.Height), GraphicsUnit.Pixel)

                Dim myStream As MemoryStream = New MemoryStream()
                ' The resized bitmap is stored as BMP bytes, so the stored size depends on the
                ' pixel dimensions rather than on the picture's content.
                newBmp.Save(myStream, Drawing.Imaging.ImageFormat.Bmp)
                Dim imgBit() As Byte = myStream.ToArray()
                myStream.Dispose()
                newG.Dispose()
                newBmp.Dispose()
                Bmp.Dispose()
                cmd.Parameters.AddWithValue("H_Pic", imgBit)

            End If

            ' ExecuteNonQuery returns the number of affected rows, so 0 means no row matched the
            ' given H_ID.
            If cmd.ExecuteNonQuery = 0 Then
                msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Else
                If frm_Project_Main.Visible = True Then
                    frm_Project_Main.Home_Name()
                End If

                msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
                PictureBox1.Image = Nothing
                Me.Close()
            End If
        Else

            If confirm("คุณต้องการ เปลี่ยนสถานะ ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                Exit Sub
            End If

            ' This branch runs when the picture group is disabled, and it writes only the status
            ' text for the same H_ID.
            Sql = "Update TB_Home Set H_Status=@H_Status Where H_ID=@H_ID"

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If

            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("H_ID", Txt_H_ID.Text)
            cmd.Parameters.AddWithValue("H_Status", Txt_H_Status.Text)


            If cmd.ExecuteNonQuery = 0 Then
                msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Else
                If frm_Project_Main.Visible = True Then
                    frm_Project_Main.Home_Name()
                End If

                msg_ok("เปลี่ยนสถานะ สำเร็จ", "สำเร็จ")
                Me.Close()
            End If
        End If

    End Sub
End Class
