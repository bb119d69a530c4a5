Imports DirectShowLib

''' <summary>
''' Webcam wrapper for CamCapture: lists the video input devices, connects to one at a chosen frame
''' size, shows its picture in a preview window and saves the current frame to a file.
''' </summary>
Public Class M_camcaptur
    Implements IDisposable

    ''' <summary>Capture sizes, width x height after the "s"; values run 0, 1, 2... in this order.</summary>
    Public Enum FrameSizes
        s320x240
        s640x480
        s800x600
        s1280x720
        s1920x1080
    End Enum

    Public Event FrameSaved(capImage As Bitmap, imgPath As String)

    Private device As DsDevice
    Private frameSize As Size
    Private preview As Control
    Private previewRect As Rectangle
    Private frame As Bitmap

    Public ReadOnly Property IsConnected As Boolean
        Get
            Return device IsNot Nothing
        End Get
    End Property

    Public Function GetCaptureDevices() As String()
        Return DsDevice.GetDevicesOfCat(FilterCategory.VideoInputDevice).Select(Function(d) d.Name).ToArray()
    End Function

    ''' <summary>
    ''' Connects to device number deviceIndex. Frames come at the chosen size (a size outside
    ''' FrameSizes keeps the camera's own); the preview is drawn in the window previewHandle, over
    ''' previewSize from its top left. The stand-in camera sees a still picture, so frameRate sets nothing.
    ''' </summary>
    Public Function ConnectToDevice(deviceIndex As Integer, frameRate As Integer, previewSize As Size, sizeChoice As FrameSizes, previewHandle As IntPtr) As Boolean
        Dispose()
        Dim devices = DsDevice.GetDevicesOfCat(FilterCategory.VideoInputDevice)
        If deviceIndex < 0 OrElse deviceIndex >= devices.Length Then Return False
        device = devices(deviceIndex)
        frameSize = Size.Empty
        If [Enum].IsDefined(GetType(FrameSizes), sizeChoice) Then
            Dim wh = sizeChoice.ToString().Substring(1).Split("x"c)
            frameSize = New Size(CInt(wh(0)), CInt(wh(1)))
        End If
        preview = Control.FromHandle(previewHandle)
        previewRect = New Rectangle(Point.Empty, previewSize)
        Return True
    End Function

    ''' <summary>Starts the stream: the camera's picture shows in the preview window.</summary>
    Public Sub Start()
        If device Is Nothing Then Return
        frame = Grab()
        If preview IsNot Nothing Then
            RemoveHandler preview.Paint, AddressOf PaintPreview
            AddHandler preview.Paint, AddressOf PaintPreview
            preview.Invalidate()
        End If
    End Sub

    ''' <summary>Saves the frame the camera sees now and raises FrameSaved with it.</summary>
    Public Sub SaveCurrentFrame(fileName As String, format As Imaging.ImageFormat)
        If device Is Nothing Then Return
        frame = Grab()
        frame.Save(fileName, format)
        preview?.Invalidate()
        RaiseEvent FrameSaved(frame, fileName)
    End Sub

    Public Sub ResizeWindow(left As Integer, top As Integer, width As Integer, height As Integer)
        previewRect = New Rectangle(left, top, width, height)
        preview?.Invalidate()
    End Sub

    ''' <summary>Disconnects the device; the wrapper can connect again afterwards.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If preview IsNot Nothing Then
            RemoveHandler preview.Paint, AddressOf PaintPreview
            preview.Invalidate()
        End If
        device = Nothing
        preview = Nothing
        frame = Nothing
    End Sub

    Private Function Grab() As Bitmap
        Dim picture = device.GetFrame()
        If frameSize.IsEmpty Then Return picture
        Dim sized As New Bitmap(picture, frameSize)
        picture.Dispose()
        Return sized
    End Function

    Private Sub PaintPreview(sender As Object, e As PaintEventArgs)
        If frame IsNot Nothing Then e.Graphics.DrawImage(frame, previewRect)
    End Sub
End Class
