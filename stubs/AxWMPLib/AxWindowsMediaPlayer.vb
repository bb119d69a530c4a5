' Stand-in for the Windows Media Player control (AxWMPLib.AxWindowsMediaPlayer, WMPLib): it plays no
' media; it holds the URL it was given and shows the file name and whether it is playing or stopped.

Namespace WMPLib
    Public Interface IWMPControls
        Sub play()
        Sub [stop]()
    End Interface
End Namespace

Namespace AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements WMPLib.IWMPControls

        Private _url As String = ""

        Public Sub New()
            BackColor = Color.Black
            ForeColor = Color.White
        End Sub

        ''' <summary>The media file; setting it opens that file stopped.</summary>
        Public Property URL As String
            Get
                Return _url
            End Get
            Set(value As String)
                _url = If(value, "")
                ShowState("Stopped")
            End Set
        End Property

        Public ReadOnly Property Ctlcontrols As WMPLib.IWMPControls
            Get
                Return Me
            End Get
        End Property

        Private Sub play() Implements WMPLib.IWMPControls.play
            If _url <> "" Then ShowState("Playing")
        End Sub

        Private Sub [stop]() Implements WMPLib.IWMPControls.stop
            ShowState("Stopped")
        End Sub

        ' The state and file name are the control's Text, drawn in its middle.
        Private Sub ShowState(state As String)
            Text = If(_url = "", "", state & ": " & IO.Path.GetFileName(_url))
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class
End Namespace
