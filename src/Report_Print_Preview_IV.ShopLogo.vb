' Replaces the report's logo picture with an image decoded from a byte array, first disposing the
' previous image and leaving the picture empty when the bytes are missing, empty or undecodable.
Imports System.IO
Partial Public Class Report_Print_Preview_IV
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub

    Friend Sub SetShopLogo(ByVal value As Object)

        Dim img As Image

        img = TryCast(PictureBox1.Value, Image)

        ' Cleared before disposal so the picture box never holds a disposed image.
        PictureBox1.Value = Nothing

        If img IsNot Nothing Then img.Dispose()

        ' Byte array check
        Dim imageBytes = TryCast(value, Byte())
        If imageBytes Is Nothing OrElse imageBytes.Length = 0 Then
            Return
        End If

        ' Safe image load
        Try
            Using ms As New MemoryStream(imageBytes)
                Using img2 As Image = Image.FromStream(ms)
                    ' Copied into a new Bitmap because an image from FromStream depends on its
                    ' stream, which the Using block closes.
                    PictureBox1.Value = New Bitmap(img2)
                End Using
            End Using
        Catch ex As ArgumentException
        Catch ex As OutOfMemoryException
        End Try

    End Sub

End Class
