' Builds a Receipt, running InitializeComponent as the constructor's only step.
Partial Public Class Receipt

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
