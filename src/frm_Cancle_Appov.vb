''' <summary>
''' Declares a public class whose body adds no fields, methods or events.
''' </summary>
Public Class frm_Cancle_Appov

End Class
