' Saves the image shown in PictureBox1 to a user-chosen file, asking only when an image exists,
' then shows a confirmation.
Partial Public Class frm_customer_preview

    Private Sub btn_Sen_Pic_Click_1(sender As Object, e As EventArgs) Handles btn_Sen_Pic.Click

        SaveFileDialog1.Filter = "Image File (*.jpg, *.jpeg, *.JPG, *.JPEG)|*.jpg;*.jpeg;*.JPG;*.JPEG"
        ' Cancel writes nothing.
        If PictureBox1.Image IsNot Nothing AndAlso SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Always encoded as JPEG, whatever extension the chosen file name has.
            PictureBox1.Image.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
            Call M_cd.msg_ok("OK", "สำเร็จ")
        End If

    End Sub
End Class
