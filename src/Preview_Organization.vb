''' <summary>
''' Its constructor only calls InitializeComponent and does no other setup.
''' </summary>
Public Class Preview_Organization
    Public Sub New()
        InitializeComponent()

    End Sub
End Class
