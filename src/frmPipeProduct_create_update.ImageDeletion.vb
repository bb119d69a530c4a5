' Deletes the selected product image by removing its database row by id, then trying to delete its
' stored file, then clearing the selection state and picture box and refreshing the image buttons.
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Partial Public Class frmPipeProduct_create_update
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Image Handle"
    Private Sub DeleteSelectedProductImage()
        ' An id of zero or below means no image is selected, so nothing is deleted.
        If SelectedImageID <= 0 Then
            Return
        End If

        Dim imagePath As String = SelectedImagePath

        connect()

        Dim conn As SqlConnection = GetActiveConnection()

        Using cmd As New SqlCommand("
            DELETE FROM tbl_pipe_product_image
            WHERE image_id = @image_id
        ", conn)

            cmd.Parameters.AddWithValue("@image_id", SelectedImageID)
            cmd.ExecuteNonQuery()
        End Using

        ' Any error while deleting the file is ignored, so the database row stays deleted even if
        ' the file remains.
        Try
            DeletePipeProductImageFile(imagePath)
        Catch

        End Try

        SelectedImageID = 0
        SelectedImagePath = ""
        ProductImageChanged = False

        PictureBox1.Image = Nothing
        control_btn_image()

        msg_ok("ลบรูปภาพสำเร็จ", "สำเร็จ")
    End Sub

#End Region

    ''' <summary>
    ''' Fixed column positions for the roll template grid.
    ''' </summary>
    Private Class RollTemplateGridColumnIndex
        Public Const AddButton As Integer = 0
        Public Const DeleteButton As Integer = 1
        Public Const RowNo As Integer = 2
        Public Const Detail As Integer = 3
    End Class

End Class
