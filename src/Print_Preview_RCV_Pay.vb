''' <summary>
''' Constructs the class by running InitializeComponent and nothing more.
''' </summary>
Public Class Print_Preview_RCV_Pay

    Public Sub New()
        InitializeComponent()

    End Sub

End Class
