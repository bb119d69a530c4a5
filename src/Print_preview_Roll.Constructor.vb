Partial Public Class Print_preview_Roll
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Every field above stays Nothing until InitializeComponent runs. Any setup that touches them
    ''' must therefore come after that call, or it will hit a null reference.
    ''' </summary>
    Public Sub New()
        ' The base constructor call must stay first, because Visual Basic allows MyBase.New only
        ' as the opening statement of a constructor.
        MyBase.New
        'This call is required by the designer.
        Me.InitializeComponent()
        'Add any initialization after the InitializeComponent() call.
    End Sub
End Class
