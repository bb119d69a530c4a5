''' <summary>
''' Constructs the object by running the base constructor, then InitializeComponent.
''' </summary>
Public Class Print_Preview_Purchase_Agreement
    Public Sub New()
        MyBase.New()
        ' VB requires MyBase.New first, so base setup precedes this.
        Me.InitializeComponent()
    End Sub
End Class
