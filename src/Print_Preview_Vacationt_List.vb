''' <summary>
''' A Telerik report whose constructor only calls InitializeComponent, adding no other setup.
''' </summary>
Public Class Print_Preview_Vacationt_List
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()

    End Sub

End Class
