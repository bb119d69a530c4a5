' Stand-in for DirectShowLib: the machine has one video input device, a camera that sees the picture
' in the file named by the environment variable WEBCAM_IMAGE (no variable or no file: no camera).

Namespace DirectShowLib

    Public NotInheritable Class FilterCategory
        Public Shared ReadOnly VideoInputDevice As New Guid("860BB310-5D01-11d0-BD3B-00A0C911CE86")
    End Class

    Public Class DsDevice
        Public ReadOnly Property Name As String
        Public ReadOnly Property DevicePath As String

        Private Sub New(name As String, devicePath As String)
            Me.Name = name : Me.DevicePath = devicePath
        End Sub

        ''' <summary>The devices of a category: for video input, the image-file camera when there is one.</summary>
        Public Shared Function GetDevicesOfCat(category As Guid) As DsDevice()
            Dim image = Environment.GetEnvironmentVariable("WEBCAM_IMAGE")
            If category <> FilterCategory.VideoInputDevice OrElse String.IsNullOrEmpty(image) OrElse Not File.Exists(image) Then Return New DsDevice() {}
            Return New DsDevice() {New DsDevice("Camera (" & Path.GetFileName(image) & ")", Path.GetFullPath(image))}
        End Function

        ''' <summary>The frame the camera sees now, at the picture's own size (stand-in device only).</summary>
        Public Function GetFrame() As Bitmap
            Using ms As New MemoryStream(File.ReadAllBytes(DevicePath)), img = Image.FromStream(ms)
                Return New Bitmap(img)
            End Using
        End Function
    End Class
End Namespace
