''' <summary>
''' Construction only runs InitializeComponent; the class adds no other behaviour.
''' </summary>
Public Class Print_PreviewPipe_Receive_bill

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
