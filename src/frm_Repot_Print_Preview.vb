''' <summary>
''' Declares a public class whose body holds no fields, properties or methods.
''' </summary>
Public Class frm_Repot_Print_Preview

End Class
